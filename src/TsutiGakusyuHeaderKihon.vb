''' <summary>
''' 通知表作成_学習計画の基本書式クラス
''' </summary>
''' <remarks></remarks>
Public Class TsutiGakusyuHeaderKihon
    'タイトル名
    Public Property Title As String
    '教科名
    Public Property SubjectName As String
    '観点名
    Public Property Kanten As String
    '学習内容名
    Public Property Komoku As String
    '評価名
    Public Property Hyoka As String
    '評定名
    Public Property Hyotei As String
    '評価説明
    Public Property HyokaSetsumei As String
    '評定説明
    Public Property HyoteiSetsumei As String
    'タイトル項目の有無
    Public Property TitleUmu As Boolean
    '教科名有無
    Public Property SubjectNameUmu As Boolean
    '観点有無
    Public Property KantenUmu As Boolean
    '学習内容有無
    Public Property KomokuUmu As Boolean
    '見出し有無
    Public Property MidashiUmu As Boolean
    '評価列
    Public Property HyokaUmu As Boolean
    '評定列
    Public Property HyoteiUmu As Boolean
    '評価説明列
    Public Property HyokaSetsumeiUmu As Boolean
    '評定説明列
    Public Property HyoteiSetsumeiUmu As Boolean
    'タイトル項目のフォントサイズ
    Public Property TitleFontSize As Single
    '教科名項目のフォントサイズ
    Public Property SubjectNameFontSize As Single
    '観点項目のフォントサイズ
    Public Property KantenFontSize As Single
    '学習内容項目のフォントサイズ
    Public Property KomokuFontSize As Single
    '評価項目のフォントサイズ
    Public Property HyokaFontSize As Single
    '評定項目のフォントサイズ
    Public Property HyoteiFontSize As Single
    '評価説明項目のフォントサイズ
    Public Property HyokaSetsumeiFontSize As Single
    '評定説明項目のフォントサイズ
    Public Property HyoteiSetsumeiFontSize As Single
    '学期のフォントサイズ
    Public Property GakkiFontSize As Single
    'タイトル項目の文字列配置
    Public Property TitleTextAlign As ContentAlignment
    '教科名項目の文字列配置
    Public Property SubjectNameTextAlign As ContentAlignment
    '観点項目の文字列配置
    Public Property KantenTextAlign As ContentAlignment
    '評価内容項目項目の文字列配置
    Public Property KomokuTextAlign As ContentAlignment
    '評価項目項目の文字列配置
    Public Property HyokaTextAlign As ContentAlignment
    '評定項目項目の文字列配置
    Public Property HyoteiTextAlign As ContentAlignment
    '評価説明項目項目の文字列配置
    Public Property HyokaSetsumeiTextAlign As ContentAlignment
    '評定説明項目項目の文字列配置
    Public Property HyoteiSetsumeiTextAlign As ContentAlignment
    '学期項目の文字列配置
    Public Property GakkiTextAlign As ContentAlignment
    '列数（汎用）
    Public Property RetsuSu As Integer
    '【幅指定】ヘッダー説明行高さ
    Public Property HdrHeight_Setsumei As Integer
    '【幅指定】ヘッダー学期行高さ
    Public Property HdrHeight_Gakki As Integer
    '【幅指定】ヘッダー見出し行高さ
    Public Property HdrHeight_Midashi As Integer
    '【幅指定】ヘッダー教科名列幅
    Public Property HdrWidth_Subject As Integer
    '【幅指定】ヘッダー観点・評価列幅
    Public Property HdrWidth_Kanten As Integer
    '【幅指定】ヘッダー学習内容列幅
    Public Property HdrWidth_Naiyo As Integer
    '【幅指定】ヘッダー評価列幅
    Public Property HdrWidth_Hyoka As Integer
    '現在表示している学期テーブルかを判定
    Public Property GakkiNowFlg As Boolean
    '空欄設定情報
    Public Property BlankType As EnumBlankType
    '空欄設定_評価表示用記号
    Public Property BlankHyoki_HyokaKigo As EnumBlankType
    '空欄設定_評価表示用文字
    Public Property BlankHyoki_HyokaText As EnumBlankType
    '空欄設定_評定表示項目
    Public Property BlankHyoki_HyoteiKigo As EnumBlankType
    '年間評価列利用有無
    Public Property NenkanHyokaFlg As Boolean
    '縦列に表示する年間見出し種別
    Public Property RetsuNenType As EnumRetsuNenType
    '縦列に表示する学期見出し種別
    Public Property GakkiDrawType As EnumGakkiDrawType
    '評価の段階数
    Public Property HyokaDankai As Integer
    '評定の段階数
    Public Property HyoteiDankai As Integer

    '通知表作成_学習計画の基本書式クラスの複製を行う際に呼ばれる
    Public Sub CopyProperty(ByVal prmDAT As TsutiGakusyuHeaderKihon)
        ' Overwrites every property of this instance with the value from prmDAT, one assignment
        ' per property in declaration order, so afterwards both objects hold the same layout
        ' settings. prmDAT must not be Nothing, since reading prmDAT.Title would then throw a
        ' NullReferenceException. Strings are shared references but are immutable in .NET, and
        ' every other property is a value type (Boolean, Single, Integer, ContentAlignment or an
        ' enum), so later edits to either object do not reach the other. Passing Me leaves every
        ' value as it was.
        Title = prmDAT.Title
        SubjectName = prmDAT.SubjectName
        Kanten = prmDAT.Kanten
        Komoku = prmDAT.Komoku
        Hyoka = prmDAT.Hyoka
        Hyotei = prmDAT.Hyotei
        HyokaSetsumei = prmDAT.HyokaSetsumei
        HyoteiSetsumei = prmDAT.HyoteiSetsumei
        ' The Umu flags are copied apart from the label strings above, so a hidden item still
        ' carries its text into the copy alongside its False flag.
        TitleUmu = prmDAT.TitleUmu
        SubjectNameUmu = prmDAT.SubjectNameUmu
        KantenUmu = prmDAT.KantenUmu
        KomokuUmu = prmDAT.KomokuUmu
        MidashiUmu = prmDAT.MidashiUmu
        HyokaUmu = prmDAT.HyokaUmu
        HyoteiUmu = prmDAT.HyoteiUmu
        HyokaSetsumeiUmu = prmDAT.HyokaSetsumeiUmu
        HyoteiSetsumeiUmu = prmDAT.HyoteiSetsumeiUmu
        ' Font sizes are Single, so fractional sizes such as 10.5 are copied exactly as stored.
        TitleFontSize = prmDAT.TitleFontSize
        SubjectNameFontSize = prmDAT.SubjectNameFontSize
        KantenFontSize = prmDAT.KantenFontSize
        KomokuFontSize = prmDAT.KomokuFontSize
        HyokaFontSize = prmDAT.HyokaFontSize
        HyoteiFontSize = prmDAT.HyoteiFontSize
        HyokaSetsumeiFontSize = prmDAT.HyokaSetsumeiFontSize
        HyoteiSetsumeiFontSize = prmDAT.HyoteiSetsumeiFontSize
        GakkiFontSize = prmDAT.GakkiFontSize
        ' Nine alignments follow, one per font size above; GakkiTextAlign, like GakkiFontSize, has
        ' no matching text or Umu property.
        TitleTextAlign = prmDAT.TitleTextAlign
        SubjectNameTextAlign = prmDAT.SubjectNameTextAlign
        KantenTextAlign = prmDAT.KantenTextAlign
        KomokuTextAlign = prmDAT.KomokuTextAlign
        HyokaTextAlign = prmDAT.HyokaTextAlign
        HyoteiTextAlign = prmDAT.HyoteiTextAlign
        HyokaSetsumeiTextAlign = prmDAT.HyokaSetsumeiTextAlign
        HyoteiSetsumeiTextAlign = prmDAT.HyoteiSetsumeiTextAlign
        GakkiTextAlign = prmDAT.GakkiTextAlign
        ' RetsuSu is copied as a plain count; nothing here checks it against the header sizes that
        ' follow.
        RetsuSu = prmDAT.RetsuSu
        ' The three heights and four widths are Integers copied as they are, so zero or negative
        ' values pass through unchanged.
        HdrHeight_Setsumei = prmDAT.HdrHeight_Setsumei
        HdrHeight_Gakki = prmDAT.HdrHeight_Gakki
        HdrHeight_Midashi = prmDAT.HdrHeight_Midashi
        HdrWidth_Subject = prmDAT.HdrWidth_Subject
        HdrWidth_Kanten = prmDAT.HdrWidth_Kanten
        HdrWidth_Naiyo = prmDAT.HdrWidth_Naiyo
        HdrWidth_Hyoka = prmDAT.HdrWidth_Hyoka
        ' GakkiNowFlg travels with the copy, so a copy of the currently shown table is marked
        ' current too unless the caller resets it afterwards.
        GakkiNowFlg = prmDAT.GakkiNowFlg
        ' BlankType and the three BlankHyoki_ settings all share the EnumBlankType type, so each
        ' is one enum value copied directly.
        BlankType = prmDAT.BlankType
        BlankHyoki_HyokaKigo = prmDAT.BlankHyoki_HyokaKigo
        BlankHyoki_HyokaText = prmDAT.BlankHyoki_HyokaText
        BlankHyoki_HyoteiKigo = prmDAT.BlankHyoki_HyoteiKigo
        ' The year-column flag and the two column heading types are copied together; RetsuNenType
        ' and GakkiDrawType are separate enums.
        NenkanHyokaFlg = prmDAT.NenkanHyokaFlg
        RetsuNenType = prmDAT.RetsuNenType
        GakkiDrawType = prmDAT.GakkiDrawType
        ' The two step counts close the list; a property added to the class needs a line here and
        ' a matching WriteProperty call in WriteXML, or copies and saved layouts leave it out.
        HyokaDankai = prmDAT.HyokaDankai
        HyoteiDankai = prmDAT.HyoteiDankai
    End Sub

    '通知表作成_学習計画の基本書式クラスの情報をレイアウトXMLへ保存する
    'コードはパターン印刷機能を利用して自動生成したものとする
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, ByVal strTag As String)
        ' objTop is the single container that every WriteProperty call below writes into.
        Dim objTop As System.Xml.XmlElement
        ' WriteTag adds a child named strTag under prmParent and returns it; the same -1 is passed
        ' here and to every WriteProperty call.
        objTop = XML.WriteTag(prmParent, strTag, -1)

        ' Each value is written under a key spelled exactly like its property name, in the same
        ' order as CopyProperty, so the two lists can be checked against each other line by line.
        ' Text properties that are Nothing are handed on as they are; this method supplies no
        ' default.
        XML.WriteProperty(objTop, "Title", Title, -1)
        XML.WriteProperty(objTop, "SubjectName", SubjectName, -1)
        XML.WriteProperty(objTop, "Kanten", Kanten, -1)
        XML.WriteProperty(objTop, "Komoku", Komoku, -1)
        XML.WriteProperty(objTop, "Hyoka", Hyoka, -1)
        XML.WriteProperty(objTop, "Hyotei", Hyotei, -1)
        XML.WriteProperty(objTop, "HyokaSetsumei", HyokaSetsumei, -1)
        XML.WriteProperty(objTop, "HyoteiSetsumei", HyoteiSetsumei, -1)
        ' The Boolean Umu flags are saved whether or not the matching label has text, so a hidden
        ' item keeps both its flag and its label in the layout.
        XML.WriteProperty(objTop, "TitleUmu", TitleUmu, -1)
        XML.WriteProperty(objTop, "SubjectNameUmu", SubjectNameUmu, -1)
        XML.WriteProperty(objTop, "KantenUmu", KantenUmu, -1)
        XML.WriteProperty(objTop, "KomokuUmu", KomokuUmu, -1)
        XML.WriteProperty(objTop, "MidashiUmu", MidashiUmu, -1)
        XML.WriteProperty(objTop, "HyokaUmu", HyokaUmu, -1)
        XML.WriteProperty(objTop, "HyoteiUmu", HyoteiUmu, -1)
        XML.WriteProperty(objTop, "HyokaSetsumeiUmu", HyokaSetsumeiUmu, -1)
        XML.WriteProperty(objTop, "HyoteiSetsumeiUmu", HyoteiSetsumeiUmu, -1)
        ' The Single font sizes are passed without rounding, keeping fractional sizes in the saved
        ' layout.
        XML.WriteProperty(objTop, "TitleFontSize", TitleFontSize, -1)
        XML.WriteProperty(objTop, "SubjectNameFontSize", SubjectNameFontSize, -1)
        XML.WriteProperty(objTop, "KantenFontSize", KantenFontSize, -1)
        XML.WriteProperty(objTop, "KomokuFontSize", KomokuFontSize, -1)
        XML.WriteProperty(objTop, "HyokaFontSize", HyokaFontSize, -1)
        XML.WriteProperty(objTop, "HyoteiFontSize", HyoteiFontSize, -1)
        XML.WriteProperty(objTop, "HyokaSetsumeiFontSize", HyokaSetsumeiFontSize, -1)
        XML.WriteProperty(objTop, "HyoteiSetsumeiFontSize", HyoteiSetsumeiFontSize, -1)
        XML.WriteProperty(objTop, "GakkiFontSize", GakkiFontSize, -1)
        ' ContentAlignment values are handed to WriteProperty as enum values, the same way the
        ' project's own enums are further down.
        XML.WriteProperty(objTop, "TitleTextAlign", TitleTextAlign, -1)
        XML.WriteProperty(objTop, "SubjectNameTextAlign", SubjectNameTextAlign, -1)
        XML.WriteProperty(objTop, "KantenTextAlign", KantenTextAlign, -1)
        XML.WriteProperty(objTop, "KomokuTextAlign", KomokuTextAlign, -1)
        XML.WriteProperty(objTop, "HyokaTextAlign", HyokaTextAlign, -1)
        XML.WriteProperty(objTop, "HyoteiTextAlign", HyoteiTextAlign, -1)
        XML.WriteProperty(objTop, "HyokaSetsumeiTextAlign", HyokaSetsumeiTextAlign, -1)
        XML.WriteProperty(objTop, "HyoteiSetsumeiTextAlign", HyoteiSetsumeiTextAlign, -1)
        XML.WriteProperty(objTop, "GakkiTextAlign", GakkiTextAlign, -1)
        ' RetsuSu and the header heights and widths are saved as Integers with no range check,
        ' matching how CopyProperty treats them.
        XML.WriteProperty(objTop, "RetsuSu", RetsuSu, -1)
        XML.WriteProperty(objTop, "HdrHeight_Setsumei", HdrHeight_Setsumei, -1)
        XML.WriteProperty(objTop, "HdrHeight_Gakki", HdrHeight_Gakki, -1)
        XML.WriteProperty(objTop, "HdrHeight_Midashi", HdrHeight_Midashi, -1)
        XML.WriteProperty(objTop, "HdrWidth_Subject", HdrWidth_Subject, -1)
        XML.WriteProperty(objTop, "HdrWidth_Kanten", HdrWidth_Kanten, -1)
        XML.WriteProperty(objTop, "HdrWidth_Naiyo", HdrWidth_Naiyo, -1)
        XML.WriteProperty(objTop, "HdrWidth_Hyoka", HdrWidth_Hyoka, -1)
        ' GakkiNowFlg is saved too, so the current-table marker becomes part of the stored layout
        ' and not only of the object in memory.
        XML.WriteProperty(objTop, "GakkiNowFlg", GakkiNowFlg, -1)
        ' The four EnumBlankType settings are written one key each, even though they share one
        ' enum type.
        XML.WriteProperty(objTop, "BlankType", BlankType, -1)
        XML.WriteProperty(objTop, "BlankHyoki_HyokaKigo", BlankHyoki_HyokaKigo, -1)
        XML.WriteProperty(objTop, "BlankHyoki_HyokaText", BlankHyoki_HyokaText, -1)
        XML.WriteProperty(objTop, "BlankHyoki_HyoteiKigo", BlankHyoki_HyoteiKigo, -1)
        XML.WriteProperty(objTop, "NenkanHyokaFlg", NenkanHyokaFlg, -1)
        XML.WriteProperty(objTop, "RetsuNenType", RetsuNenType, -1)
        XML.WriteProperty(objTop, "GakkiDrawType", GakkiDrawType, -1)
        ' The two step counts are the last keys; together with the calls above they give exactly
        ' one key per property declared in the class.
        XML.WriteProperty(objTop, "HyokaDankai", HyokaDankai, -1)
        XML.WriteProperty(objTop, "HyoteiDankai", HyoteiDankai, -1)

    End Sub

End Class
