<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuCom4
    Inherits TsutiSubForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Spin1 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin2 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuCom4))
        Me.gpbHensyuCom4 = New System.Windows.Forms.GroupBox()
        Me.pnlGakkimeiInfo = New System.Windows.Forms.Panel()
        Me.txtComGakkimeiInfoKakko2 = New PRJ_TsutiSakusei.TsutiTextString()
        Me.lblComGakkimei = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtComGakkimeiInfoKakko1 = New PRJ_TsutiSakusei.TsutiTextString()
        Me.txtComGakkimeiInfoFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkComGakkimeiInfoUmu = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.gpbSample = New System.Windows.Forms.GroupBox()
        Me.pnlSample = New System.Windows.Forms.Panel()
        Me.pnlBackGround1 = New System.Windows.Forms.Panel()
        Me.pnlPreview1 = New PRJ_TsutiSakusei.TsutiPanel()
        Me.pnlJidoInfo = New System.Windows.Forms.Panel()
        Me.cmbKintoWari = New System.Windows.Forms.ComboBox()
        Me.chkComJidoInfoJido = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.chkComJidoInfoSyussekiNo = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.chkKumiUmu = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.chkGakunenUmu = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.chkComJidoInfoGakunenkumi = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.lblComTenkaiHoko = New System.Windows.Forms.Label()
        Me.btnComJidoInfoStyle = New PRJ_TsutiSakusei.TsutiStyleButton()
        Me.chkComJidoInfoKeisen = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtComJidoInfoFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.gpbSample2 = New System.Windows.Forms.GroupBox()
        Me.pnlSample2 = New System.Windows.Forms.Panel()
        Me.pnlBackGround2 = New System.Windows.Forms.Panel()
        Me.pnlPreview2 = New PRJ_TsutiSakusei.TsutiPanel()
        Me.chkComLastNashiFlg = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.chkComJidoInfoUmu = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.gpbHensyuCom4.SuspendLayout()
        Me.pnlGakkimeiInfo.SuspendLayout()
        CType(Me.txtComGakkimeiInfoKakko2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComGakkimeiInfoKakko1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComGakkimeiInfoFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSample.SuspendLayout()
        Me.pnlSample.SuspendLayout()
        Me.pnlBackGround1.SuspendLayout()
        Me.pnlJidoInfo.SuspendLayout()
        CType(Me.txtComJidoInfoFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSample2.SuspendLayout()
        Me.pnlSample2.SuspendLayout()
        Me.pnlBackGround2.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbHensyuCom4
        '
        Me.gpbHensyuCom4.Controls.Add(Me.pnlGakkimeiInfo)
        Me.gpbHensyuCom4.Controls.Add(Me.chkComGakkimeiInfoUmu)
        Me.gpbHensyuCom4.Controls.Add(Me.gpbSample)
        Me.gpbHensyuCom4.Controls.Add(Me.pnlJidoInfo)
        Me.gpbHensyuCom4.Controls.Add(Me.btnClose)
        Me.gpbHensyuCom4.Controls.Add(Me.gpbSample2)
        Me.gpbHensyuCom4.Controls.Add(Me.chkComLastNashiFlg)
        Me.gpbHensyuCom4.Controls.Add(Me.chkComJidoInfoUmu)
        Me.gpbHensyuCom4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuCom4.Location = New System.Drawing.Point(8, 8)
        Me.gpbHensyuCom4.Name = "gpbHensyuCom4"
        Me.gpbHensyuCom4.Size = New System.Drawing.Size(504, 497)
        Me.gpbHensyuCom4.TabIndex = 0
        Me.gpbHensyuCom4.TabStop = False
        Me.gpbHensyuCom4.Text = "項目別設定"
        '
        'pnlGakkimeiInfo
        '
        Me.pnlGakkimeiInfo.Controls.Add(Me.txtComGakkimeiInfoKakko2)
        Me.pnlGakkimeiInfo.Controls.Add(Me.lblComGakkimei)
        Me.pnlGakkimeiInfo.Controls.Add(Me.Label2)
        Me.pnlGakkimeiInfo.Controls.Add(Me.txtComGakkimeiInfoKakko1)
        Me.pnlGakkimeiInfo.Controls.Add(Me.txtComGakkimeiInfoFontSize)
        Me.pnlGakkimeiInfo.Controls.Add(Me.Label3)
        Me.pnlGakkimeiInfo.Location = New System.Drawing.Point(16, 293)
        Me.pnlGakkimeiInfo.Name = "pnlGakkimeiInfo"
        Me.pnlGakkimeiInfo.Size = New System.Drawing.Size(480, 32)
        Me.pnlGakkimeiInfo.TabIndex = 4
        '
        'txtComGakkimeiInfoKakko2
        '
        Me.txtComGakkimeiInfoKakko2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComGakkimeiInfoKakko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtComGakkimeiInfoKakko2.HighlightText = True
        Me.txtComGakkimeiInfoKakko2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtComGakkimeiInfoKakko2.Location = New System.Drawing.Point(103, 8)
        Me.txtComGakkimeiInfoKakko2.MaxLength = 100
        Me.txtComGakkimeiInfoKakko2.MoveType = ComControl.ComEdit.遷移タイプ.IF_NEXT
        Me.txtComGakkimeiInfoKakko2.Name = "txtComGakkimeiInfoKakko2"
        Me.txtComGakkimeiInfoKakko2.NoChangeBackColor = False
        Me.txtComGakkimeiInfoKakko2.ScrollBarControl = True
        Me.txtComGakkimeiInfoKakko2.Size = New System.Drawing.Size(32, 20)
        Me.txtComGakkimeiInfoKakko2.TabIndex = 1
        Me.txtComGakkimeiInfoKakko2.TagSave = True
        Me.txtComGakkimeiInfoKakko2.リアルタイム再描画 = False
        Me.txtComGakkimeiInfoKakko2.図形プロパティ = "GakkimeiInfo.Kakko2"
        Me.txtComGakkimeiInfoKakko2.図形名 = "{P}_学期名"
        '
        'lblComGakkimei
        '
        Me.lblComGakkimei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblComGakkimei.Location = New System.Drawing.Point(42, 8)
        Me.lblComGakkimei.Name = "lblComGakkimei"
        Me.lblComGakkimei.Size = New System.Drawing.Size(60, 20)
        Me.lblComGakkimei.TabIndex = 12
        Me.lblComGakkimei.Text = "○学期"
        Me.lblComGakkimei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(267, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 20)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "pt"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtComGakkimeiInfoKakko1
        '
        Me.txtComGakkimeiInfoKakko1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComGakkimeiInfoKakko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtComGakkimeiInfoKakko1.HighlightText = True
        Me.txtComGakkimeiInfoKakko1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtComGakkimeiInfoKakko1.Location = New System.Drawing.Point(8, 8)
        Me.txtComGakkimeiInfoKakko1.MaxLength = 100
        Me.txtComGakkimeiInfoKakko1.MoveType = ComControl.ComEdit.遷移タイプ.IF_NEXT
        Me.txtComGakkimeiInfoKakko1.Name = "txtComGakkimeiInfoKakko1"
        Me.txtComGakkimeiInfoKakko1.NoChangeBackColor = False
        Me.txtComGakkimeiInfoKakko1.ScrollBarControl = True
        Me.txtComGakkimeiInfoKakko1.Size = New System.Drawing.Size(32, 20)
        Me.txtComGakkimeiInfoKakko1.TabIndex = 0
        Me.txtComGakkimeiInfoKakko1.TagSave = True
        Me.txtComGakkimeiInfoKakko1.リアルタイム再描画 = False
        Me.txtComGakkimeiInfoKakko1.図形プロパティ = "GakkimeiInfo.Kakko1"
        Me.txtComGakkimeiInfoKakko1.図形名 = "{P}_学期名"
        '
        'txtComGakkimeiInfoFontSize
        '
        Me.txtComGakkimeiInfoFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComGakkimeiInfoFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtComGakkimeiInfoFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.txtComGakkimeiInfoFontSize.HighlightText = True
        Me.txtComGakkimeiInfoFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtComGakkimeiInfoFontSize.Location = New System.Drawing.Point(233, 8)
        Me.txtComGakkimeiInfoFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtComGakkimeiInfoFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtComGakkimeiInfoFontSize.MoveType = ComControl.ComNumber.遷移タイプ.IF_NEXT
        Me.txtComGakkimeiInfoFontSize.Name = "txtComGakkimeiInfoFontSize"
        Me.txtComGakkimeiInfoFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtComGakkimeiInfoFontSize.Size = New System.Drawing.Size(32, 20)
        Spin1.Enabled = False
        Me.txtComGakkimeiInfoFontSize.Spin = Spin1
        Me.txtComGakkimeiInfoFontSize.TabIndex = 2
        Me.txtComGakkimeiInfoFontSize.TagSave = True
        Me.txtComGakkimeiInfoFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtComGakkimeiInfoFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Minus
        Me.txtComGakkimeiInfoFontSize.図形プロパティ = "GakkimeiInfo.FontSize"
        Me.txtComGakkimeiInfoFontSize.図形名 = "{P}_学期名"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(169, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkComGakkimeiInfoUmu
        '
        Me.chkComGakkimeiInfoUmu.AutoSize = True
        Me.chkComGakkimeiInfoUmu.Checked = True
        Me.chkComGakkimeiInfoUmu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkComGakkimeiInfoUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComGakkimeiInfoUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComGakkimeiInfoUmu.Location = New System.Drawing.Point(8, 269)
        Me.chkComGakkimeiInfoUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.IF_NEXT
        Me.chkComGakkimeiInfoUmu.Name = "chkComGakkimeiInfoUmu"
        Me.chkComGakkimeiInfoUmu.Size = New System.Drawing.Size(96, 18)
        Me.chkComGakkimeiInfoUmu.TabIndex = 3
        Me.chkComGakkimeiInfoUmu.Text = "学期の表示"
        Me.chkComGakkimeiInfoUmu.UseVisualStyleBackColor = True
        Me.chkComGakkimeiInfoUmu.リアルタイム再描画 = False
        Me.chkComGakkimeiInfoUmu.図形プロパティ = "GakkimeiInfoUmu"
        Me.chkComGakkimeiInfoUmu.図形名 = "{P}_学期名"
        Me.chkComGakkimeiInfoUmu.関連コントロール1 = Me.pnlGakkimeiInfo
        '
        'gpbSample
        '
        Me.gpbSample.Controls.Add(Me.pnlSample)
        Me.gpbSample.Location = New System.Drawing.Point(8, 145)
        Me.gpbSample.Name = "gpbSample"
        Me.gpbSample.Size = New System.Drawing.Size(488, 120)
        Me.gpbSample.TabIndex = 2
        Me.gpbSample.TabStop = False
        Me.gpbSample.Text = "サンプルイメージ"
        '
        'pnlSample
        '
        Me.pnlSample.AutoScroll = True
        Me.pnlSample.BackColor = System.Drawing.Color.Gray
        Me.pnlSample.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlSample.Controls.Add(Me.pnlBackGround1)
        Me.pnlSample.Location = New System.Drawing.Point(8, 20)
        Me.pnlSample.Name = "pnlSample"
        Me.pnlSample.Size = New System.Drawing.Size(476, 96)
        Me.pnlSample.TabIndex = 0
        '
        'pnlBackGround1
        '
        Me.pnlBackGround1.Controls.Add(Me.pnlPreview1)
        Me.pnlBackGround1.Location = New System.Drawing.Point(0, 0)
        Me.pnlBackGround1.Name = "pnlBackGround1"
        Me.pnlBackGround1.Size = New System.Drawing.Size(472, 92)
        Me.pnlBackGround1.TabIndex = 0
        '
        'pnlPreview1
        '
        Me.pnlPreview1.BackColor = System.Drawing.Color.White
        Me.pnlPreview1.BackgroundPanel = Me.pnlBackGround1
        Me.pnlPreview1.DisplayPosition = New System.Drawing.Point(20, 20)
        Me.pnlPreview1.Entity1 = Nothing
        Me.pnlPreview1.Entity2 = Nothing
        Me.pnlPreview1.Entity3 = Nothing
        Me.pnlPreview1.Entity4 = Nothing
        Me.pnlPreview1.Location = New System.Drawing.Point(30, 10)
        Me.pnlPreview1.Name = "pnlPreview1"
        Me.pnlPreview1.Size = New System.Drawing.Size(412, 72)
        Me.pnlPreview1.TabIndex = 0
        '
        'pnlJidoInfo
        '
        Me.pnlJidoInfo.Controls.Add(Me.cmbKintoWari)
        Me.pnlJidoInfo.Controls.Add(Me.chkComJidoInfoJido)
        Me.pnlJidoInfo.Controls.Add(Me.chkComJidoInfoSyussekiNo)
        Me.pnlJidoInfo.Controls.Add(Me.chkKumiUmu)
        Me.pnlJidoInfo.Controls.Add(Me.chkGakunenUmu)
        Me.pnlJidoInfo.Controls.Add(Me.chkComJidoInfoGakunenkumi)
        Me.pnlJidoInfo.Controls.Add(Me.lblComTenkaiHoko)
        Me.pnlJidoInfo.Controls.Add(Me.btnComJidoInfoStyle)
        Me.pnlJidoInfo.Controls.Add(Me.chkComJidoInfoKeisen)
        Me.pnlJidoInfo.Controls.Add(Me.Label4)
        Me.pnlJidoInfo.Controls.Add(Me.txtComJidoInfoFontSize)
        Me.pnlJidoInfo.Controls.Add(Me.Label5)
        Me.pnlJidoInfo.Location = New System.Drawing.Point(8, 48)
        Me.pnlJidoInfo.Name = "pnlJidoInfo"
        Me.pnlJidoInfo.Size = New System.Drawing.Size(488, 94)
        Me.pnlJidoInfo.TabIndex = 1
        '
        'cmbKintoWari
        '
        Me.cmbKintoWari.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKintoWari.FormattingEnabled = True
        Me.cmbKintoWari.Items.AddRange(New Object() {"均等割付なし", "均等割付(前後余白なし)", "均等割付(前後余白1文字)", "均等割付(前後余白2文字)", "均等割付(前後余白3文字)", "均等割付(前後余白4文字)", "均等割付(前後余白5文字)"})
        Me.cmbKintoWari.Location = New System.Drawing.Point(235, 8)
        Me.cmbKintoWari.Name = "cmbKintoWari"
        Me.cmbKintoWari.Size = New System.Drawing.Size(247, 21)
        Me.cmbKintoWari.TabIndex = 6
        Me.cmbKintoWari.Visible = False
        '
        'chkComJidoInfoJido
        '
        Me.chkComJidoInfoJido.AutoSize = True
        Me.chkComJidoInfoJido.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComJidoInfoJido.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComJidoInfoJido.Location = New System.Drawing.Point(152, 63)
        Me.chkComJidoInfoJido.MoveType = ComControl.ComCheckBox.遷移タイプ.IF_NEXT
        Me.chkComJidoInfoJido.Name = "chkComJidoInfoJido"
        Me.chkComJidoInfoJido.Size = New System.Drawing.Size(68, 18)
        Me.chkComJidoInfoJido.TabIndex = 5
        Me.chkComJidoInfoJido.Text = "児童名"
        Me.chkComJidoInfoJido.UseVisualStyleBackColor = True
        Me.chkComJidoInfoJido.リアルタイム再描画 = False
        Me.chkComJidoInfoJido.図形プロパティ = "JidoInfo.JidoUmuEx"
        Me.chkComJidoInfoJido.図形名 = "{P}_児童情報"
        '
        'chkComJidoInfoSyussekiNo
        '
        Me.chkComJidoInfoSyussekiNo.AutoSize = True
        Me.chkComJidoInfoSyussekiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComJidoInfoSyussekiNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComJidoInfoSyussekiNo.Location = New System.Drawing.Point(56, 63)
        Me.chkComJidoInfoSyussekiNo.MoveType = ComControl.ComCheckBox.遷移タイプ.IF_NEXT
        Me.chkComJidoInfoSyussekiNo.Name = "chkComJidoInfoSyussekiNo"
        Me.chkComJidoInfoSyussekiNo.Size = New System.Drawing.Size(82, 18)
        Me.chkComJidoInfoSyussekiNo.TabIndex = 4
        Me.chkComJidoInfoSyussekiNo.Text = "出席番号"
        Me.chkComJidoInfoSyussekiNo.UseVisualStyleBackColor = True
        Me.chkComJidoInfoSyussekiNo.リアルタイム再描画 = False
        Me.chkComJidoInfoSyussekiNo.図形プロパティ = "JidoInfo.SyussekiNoUmuEx"
        Me.chkComJidoInfoSyussekiNo.図形名 = "{P}_児童情報"
        '
        'chkKumiUmu
        '
        Me.chkKumiUmu.AutoSize = True
        Me.chkKumiUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkKumiUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkKumiUmu.Location = New System.Drawing.Point(240, 40)
        Me.chkKumiUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.IF_NEXT
        Me.chkKumiUmu.Name = "chkKumiUmu"
        Me.chkKumiUmu.Size = New System.Drawing.Size(40, 18)
        Me.chkKumiUmu.TabIndex = 3
        Me.chkKumiUmu.Text = "組"
        Me.chkKumiUmu.UseVisualStyleBackColor = True
        Me.chkKumiUmu.図形プロパティ = "JidoInfo.KumiUmuEx"
        Me.chkKumiUmu.図形名 = "{P}_児童情報"
        '
        'chkGakunenUmu
        '
        Me.chkGakunenUmu.AutoSize = True
        Me.chkGakunenUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkGakunenUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGakunenUmu.Location = New System.Drawing.Point(152, 40)
        Me.chkGakunenUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.IF_NEXT
        Me.chkGakunenUmu.Name = "chkGakunenUmu"
        Me.chkGakunenUmu.Size = New System.Drawing.Size(54, 18)
        Me.chkGakunenUmu.TabIndex = 2
        Me.chkGakunenUmu.Text = "学年"
        Me.chkGakunenUmu.UseVisualStyleBackColor = True
        Me.chkGakunenUmu.図形プロパティ = "JidoInfo.GakunenUmuEx"
        Me.chkGakunenUmu.図形名 = "{P}_児童情報"
        '
        'chkComJidoInfoGakunenkumi
        '
        Me.chkComJidoInfoGakunenkumi.AutoSize = True
        Me.chkComJidoInfoGakunenkumi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComJidoInfoGakunenkumi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComJidoInfoGakunenkumi.Location = New System.Drawing.Point(56, 40)
        Me.chkComJidoInfoGakunenkumi.MoveType = ComControl.ComCheckBox.遷移タイプ.IF_NEXT
        Me.chkComJidoInfoGakunenkumi.Name = "chkComJidoInfoGakunenkumi"
        Me.chkComJidoInfoGakunenkumi.Size = New System.Drawing.Size(82, 18)
        Me.chkComJidoInfoGakunenkumi.TabIndex = 1
        Me.chkComJidoInfoGakunenkumi.Text = "学年・組"
        Me.chkComJidoInfoGakunenkumi.UseVisualStyleBackColor = True
        Me.chkComJidoInfoGakunenkumi.図形プロパティ = "JidoInfo.GakunenkumiUmuEx"
        Me.chkComJidoInfoGakunenkumi.図形名 = "{P}_児童情報"
        '
        'lblComTenkaiHoko
        '
        Me.lblComTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblComTenkaiHoko.Location = New System.Drawing.Point(8, 40)
        Me.lblComTenkaiHoko.Name = "lblComTenkaiHoko"
        Me.lblComTenkaiHoko.Size = New System.Drawing.Size(48, 20)
        Me.lblComTenkaiHoko.TabIndex = 9
        Me.lblComTenkaiHoko.Text = "表示"
        Me.lblComTenkaiHoko.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnComJidoInfoStyle
        '
        Me.btnComJidoInfoStyle.BackColor = System.Drawing.SystemColors.Control
        Me.btnComJidoInfoStyle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnComJidoInfoStyle.KeisenType = Nothing
        Me.btnComJidoInfoStyle.Location = New System.Drawing.Point(324, 60)
        Me.btnComJidoInfoStyle.Name = "btnComJidoInfoStyle"
        Me.btnComJidoInfoStyle.Size = New System.Drawing.Size(80, 24)
        Me.btnComJidoInfoStyle.TabIndex = 8
        Me.btnComJidoInfoStyle.Text = "スタイル"
        Me.btnComJidoInfoStyle.UseVisualStyleBackColor = False
        Me.btnComJidoInfoStyle.名称 = "年組/番号/氏名/学期"
        Me.btnComJidoInfoStyle.図形プロパティ = "JidoInfo.KeisenType"
        Me.btnComJidoInfoStyle.図形名 = "{P}_児童情報"
        '
        'chkComJidoInfoKeisen
        '
        Me.chkComJidoInfoKeisen.AutoSize = True
        Me.chkComJidoInfoKeisen.Checked = True
        Me.chkComJidoInfoKeisen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkComJidoInfoKeisen.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComJidoInfoKeisen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComJidoInfoKeisen.Location = New System.Drawing.Point(239, 63)
        Me.chkComJidoInfoKeisen.MoveType = ComControl.ComCheckBox.遷移タイプ.IF_NEXT
        Me.chkComJidoInfoKeisen.Name = "chkComJidoInfoKeisen"
        Me.chkComJidoInfoKeisen.Size = New System.Drawing.Size(54, 18)
        Me.chkComJidoInfoKeisen.TabIndex = 7
        Me.chkComJidoInfoKeisen.Text = "罫線"
        Me.chkComJidoInfoKeisen.UseVisualStyleBackColor = True
        Me.chkComJidoInfoKeisen.リアルタイム再描画 = False
        Me.chkComJidoInfoKeisen.図形プロパティ = "JidoInfo.Keisen"
        Me.chkComJidoInfoKeisen.図形名 = "{P}_児童情報"
        Me.chkComJidoInfoKeisen.関連コントロール1 = Me.btnComJidoInfoStyle
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(104, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 20)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "pt"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtComJidoInfoFontSize
        '
        Me.txtComJidoInfoFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComJidoInfoFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtComJidoInfoFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.txtComJidoInfoFontSize.HighlightText = True
        Me.txtComJidoInfoFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtComJidoInfoFontSize.Location = New System.Drawing.Point(72, 8)
        Me.txtComJidoInfoFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtComJidoInfoFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtComJidoInfoFontSize.MoveType = ComControl.ComNumber.遷移タイプ.IF_NEXT
        Me.txtComJidoInfoFontSize.Name = "txtComJidoInfoFontSize"
        Me.txtComJidoInfoFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtComJidoInfoFontSize.Size = New System.Drawing.Size(32, 20)
        Spin2.Enabled = False
        Me.txtComJidoInfoFontSize.Spin = Spin2
        Me.txtComJidoInfoFontSize.TabIndex = 0
        Me.txtComJidoInfoFontSize.TagSave = True
        Me.txtComJidoInfoFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtComJidoInfoFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Minus
        Me.txtComJidoInfoFontSize.リアルタイム再描画 = False
        Me.txtComJidoInfoFontSize.図形プロパティ = "JidoInfo.FontSize"
        Me.txtComJidoInfoFontSize.図形名 = "{P}_児童情報"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 20)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(400, 461)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'gpbSample2
        '
        Me.gpbSample2.Controls.Add(Me.pnlSample2)
        Me.gpbSample2.Location = New System.Drawing.Point(8, 328)
        Me.gpbSample2.Name = "gpbSample2"
        Me.gpbSample2.Size = New System.Drawing.Size(488, 120)
        Me.gpbSample2.TabIndex = 5
        Me.gpbSample2.TabStop = False
        Me.gpbSample2.Text = "サンプルイメージ"
        '
        'pnlSample2
        '
        Me.pnlSample2.AutoScroll = True
        Me.pnlSample2.BackColor = System.Drawing.Color.Gray
        Me.pnlSample2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlSample2.Controls.Add(Me.pnlBackGround2)
        Me.pnlSample2.Location = New System.Drawing.Point(8, 20)
        Me.pnlSample2.Name = "pnlSample2"
        Me.pnlSample2.Size = New System.Drawing.Size(476, 104)
        Me.pnlSample2.TabIndex = 0
        '
        'pnlBackGround2
        '
        Me.pnlBackGround2.Controls.Add(Me.pnlPreview2)
        Me.pnlBackGround2.Location = New System.Drawing.Point(0, 5)
        Me.pnlBackGround2.Name = "pnlBackGround2"
        Me.pnlBackGround2.Size = New System.Drawing.Size(472, 92)
        Me.pnlBackGround2.TabIndex = 0
        '
        'pnlPreview2
        '
        Me.pnlPreview2.BackColor = System.Drawing.Color.White
        Me.pnlPreview2.BackgroundPanel = Me.pnlBackGround2
        Me.pnlPreview2.DisplayPosition = New System.Drawing.Point(20, 20)
        Me.pnlPreview2.Entity1 = Nothing
        Me.pnlPreview2.Entity2 = Nothing
        Me.pnlPreview2.Entity3 = Nothing
        Me.pnlPreview2.Entity4 = Nothing
        Me.pnlPreview2.Location = New System.Drawing.Point(30, 10)
        Me.pnlPreview2.Name = "pnlPreview2"
        Me.pnlPreview2.Size = New System.Drawing.Size(412, 72)
        Me.pnlPreview2.TabIndex = 0
        '
        'chkComLastNashiFlg
        '
        Me.chkComLastNashiFlg.AutoSize = True
        Me.chkComLastNashiFlg.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComLastNashiFlg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComLastNashiFlg.Location = New System.Drawing.Point(8, 216)
        Me.chkComLastNashiFlg.Name = "chkComLastNashiFlg"
        Me.chkComLastNashiFlg.Size = New System.Drawing.Size(250, 18)
        Me.chkComLastNashiFlg.TabIndex = 5
        Me.chkComLastNashiFlg.Text = "最終学期の保護者印欄を使用する。"
        Me.chkComLastNashiFlg.UseVisualStyleBackColor = True
        '
        'chkComJidoInfoUmu
        '
        Me.chkComJidoInfoUmu.AutoSize = True
        Me.chkComJidoInfoUmu.Checked = True
        Me.chkComJidoInfoUmu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkComJidoInfoUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComJidoInfoUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComJidoInfoUmu.Location = New System.Drawing.Point(8, 24)
        Me.chkComJidoInfoUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.IF_NEXT
        Me.chkComJidoInfoUmu.Name = "chkComJidoInfoUmu"
        Me.chkComJidoInfoUmu.Size = New System.Drawing.Size(82, 18)
        Me.chkComJidoInfoUmu.TabIndex = 0
        Me.chkComJidoInfoUmu.Text = "児童情報"
        Me.chkComJidoInfoUmu.UseVisualStyleBackColor = True
        Me.chkComJidoInfoUmu.リアルタイム再描画 = False
        Me.chkComJidoInfoUmu.図形プロパティ = "JidoInfoUmu"
        Me.chkComJidoInfoUmu.図形名 = "{P}_児童情報"
        Me.chkComJidoInfoUmu.関連コントロール1 = Me.pnlJidoInfo
        '
        'F_HensyuCom4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(520, 511)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbHensyuCom4)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_HensyuCom4"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "年組/番号/氏名/学期の編集"
        Me.gpbHensyuCom4.ResumeLayout(False)
        Me.gpbHensyuCom4.PerformLayout()
        Me.pnlGakkimeiInfo.ResumeLayout(False)
        CType(Me.txtComGakkimeiInfoKakko2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComGakkimeiInfoKakko1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComGakkimeiInfoFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSample.ResumeLayout(False)
        Me.pnlSample.ResumeLayout(False)
        Me.pnlBackGround1.ResumeLayout(False)
        Me.pnlJidoInfo.ResumeLayout(False)
        Me.pnlJidoInfo.PerformLayout()
        CType(Me.txtComJidoInfoFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSample2.ResumeLayout(False)
        Me.pnlSample2.ResumeLayout(False)
        Me.pnlBackGround2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbHensyuCom4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkComJidoInfoUmu As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents chkComLastNashiFlg As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents gpbSample2 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSample2 As System.Windows.Forms.Panel
    Friend WithEvents pnlBackGround2 As System.Windows.Forms.Panel
    Friend WithEvents pnlPreview2 As PRJ_TsutiSakusei.TsutiPanel
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents pnlJidoInfo As System.Windows.Forms.Panel
    Friend WithEvents btnComJidoInfoStyle As PRJ_TsutiSakusei.TsutiStyleButton
    Friend WithEvents chkComJidoInfoKeisen As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtComJidoInfoFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblComTenkaiHoko As System.Windows.Forms.Label
    Friend WithEvents chkComJidoInfoGakunenkumi As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents chkComJidoInfoSyussekiNo As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents chkComJidoInfoJido As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents gpbSample As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSample As System.Windows.Forms.Panel
    Friend WithEvents pnlBackGround1 As System.Windows.Forms.Panel
    Friend WithEvents pnlPreview1 As PRJ_TsutiSakusei.TsutiPanel
    Friend WithEvents chkComGakkimeiInfoUmu As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents pnlGakkimeiInfo As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtComGakkimeiInfoFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtComGakkimeiInfoKakko1 As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents lblComGakkimei As System.Windows.Forms.Label
    Friend WithEvents txtComGakkimeiInfoKakko2 As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents chkKumiUmu As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents chkGakunenUmu As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents cmbKintoWari As System.Windows.Forms.ComboBox
End Class
