''' <summary>
''' Holds the shared constants, enumerations and module-level variables that the rest of the program
''' reads: grid drawing settings, term and report selectors, line and shape codes, sample display
''' text, and field-name strings for report items. Many enums give one value several names, so
''' members that look distinct compare equal, and converting such a value back to text may give any
''' one of its aliases. The arrays, sizes and colors are declared without values, so each stays
''' Nothing, an empty Size or Color.Empty until code assigns it.
''' </summary>
Public Module mdlDefine

    Public Const C_GridSize As Integer = 8
    ''' <summary>
    ''' Color is a structure, which Visual Basic does not allow as a Const, so ReadOnly is used and
    ''' the value is fixed once the module initializes.
    ''' </summary>
    Public ReadOnly C_GridColor As Color = Color.LightGray

    ''' <summary>
    ''' Values run Gakki3 = 0, Gakki2_FS = 1, Gakki2_12 = 2, and the later names are aliases, so
    ''' Gakki1 equals Gakki2_FS (1) and Gakki2 equals Gakki2_12 (2) rather than counting terms in
    ''' order.
    ''' </summary>
    Public Enum EnumGakisei
        Gakki3
        Gakki2_FS
        Gakki2_12
        Gakki1 = Gakki2_FS
        Gakki2 = Gakki2_12
        Mune_3Gakki = Gakki3
        Mune_Zenkouki = Gakki2_FS
        Mune_Zenki = Gakki2_12
    End Enum

    Public Enum EnumExecuteType
        書式設定
        通知表
    End Enum

    ''' <summary>
    ''' A4_4 = 0, A4_3 = 1 and A3_1 = 2; A4_2 and シングル share 1 with A4_3, so these three cannot be
    ''' told apart by value.
    ''' </summary>
    Public Enum EnumPaperType
        A4_4
        A4_3
        A3_1
        バインダー = A4_4
        シングル = A4_3
        A4_2 = A4_3
        シングル_SS = A3_1
    End Enum

    ''' <summary>
    ''' Numbering starts at 1, so a variable of this type left at its default of 0 matches neither
    ''' member.
    ''' </summary>
    Public Enum EnumSyoshikiKbn
        AddNew = 1
        Update = 2
    End Enum

    ''' <summary>
    ''' Base weights run 0 to 8: DoubleLine2 and DoubleLine3 take 7 and 8 by counting on from
    ''' HairLine = 6, and each Japanese name aliases the English member in the same position.
    ''' </summary>
    Public Enum EnumLineWeight
        None = 0
        Normal = 1
        BoldLine = 2
        DotLine = 3
        DoubleLine = 4
        DashLine = 5
        HairLine = 6
        DoubleLine2
        DoubleLine3
        実線 = Normal
        太線 = BoldLine
        点線 = DotLine
        二重線 = DoubleLine
        破線 = DashLine
        極細線 = HairLine
        太細線 = DoubleLine2
        細太線 = DoubleLine3

        ''' <summary>
        ''' Shape codes add a base weight to a thousands offset, e.g. Circle_DashLine = 1000 + 5 =
        ''' 1005 and RectangleFill_HairLine = 5000 + 6 = 5006, so value Mod 1000 gives the weight
        ''' and value \ 1000 the shape group. Circle itself equals Circle_None, and no combined name
        ''' exists for weights 7 or 8.
        ''' </summary>
        Circle = 1000
        Circle_None = Circle + None
        Circle_Normal = Circle + Normal
        Circle_BoldLine = Circle + BoldLine
        Circle_DotLine = Circle + DotLine
        Circle_DoubleLine = Circle + DoubleLine
        Circle_DashLine = Circle + DashLine
        Circle_HairLine = Circle + HairLine
        CornerCircle = 2000
        CornerCircle_None = CornerCircle + None
        CornerCircle_Normal = CornerCircle + Normal
        CornerCircle_BoldLine = CornerCircle + BoldLine
        CornerCircle_DotLine = CornerCircle + DotLine
        CornerCircle_DoubleLine = CornerCircle + DoubleLine
        CornerCircle_DashLine = CornerCircle + DashLine
        CornerCircle_HairLine = CornerCircle + HairLine
        CircleFill = 3000
        CircleFill_None = CircleFill + None
        CircleFill_Normal = CircleFill + Normal
        CircleFill_BoldLine = CircleFill + BoldLine
        CircleFill_DotLine = CircleFill + DotLine
        CircleFill_DoubleLine = CircleFill + DoubleLine
        CircleFill_DashLine = CircleFill + DashLine
        CircleFill_HairLine = CircleFill + HairLine
        CornerCircleFill = 4000
        CornerCircleFill_None = CornerCircleFill + None
        CornerCircleFill_Normal = CornerCircleFill + Normal
        CornerCircleFill_BoldLine = CornerCircleFill + BoldLine
        CornerCircleFill_DotLine = CornerCircleFill + DotLine
        CornerCircleFill_DoubleLine = CornerCircleFill + DoubleLine
        CornerCircleFill_DashLine = CornerCircleFill + DashLine
        CornerCircleFill_HairLine = CornerCircleFill + HairLine
        RectangleFill = 5000
        RectangleFill_None = RectangleFill + None
        RectangleFill_Normal = RectangleFill + Normal
        RectangleFill_BoldLine = RectangleFill + BoldLine
        RectangleFill_DotLine = RectangleFill + DotLine
        RectangleFill_DoubleLine = RectangleFill + DoubleLine
        RectangleFill_DashLine = RectangleFill + DashLine
        RectangleFill_HairLine = RectangleFill + HairLine
    End Enum

    Public Enum EnumLineType
        TopToBottom
        LeftToRight
        RightTopToLeftBottom
        LeftTopToRightBottom
        Rectangle
    End Enum

    Public Enum EnumSyukeiType
        Tsuki
        Gakki
    End Enum

    Public Enum EnumAyumiType
        Naiyo
        Gazo
    End Enum

    Public Enum EnumTateYoko
        Yoko
        Tate
    End Enum

    ''' <summary>
    ''' Cells shares 4 with Table, and numbering starts at 1, so 0 has no name.
    ''' </summary>
    Public Enum EnumTsuikaType
        Text = 1
        Image = 2
        Line = 3
        Table = 4
        Rectangle = 5
        Circle = 6
        RectangleR = 7
        Cells = Table
    End Enum

    ''' <summary>
    ''' None = 0 through Hyphen = 4, and each Japanese name aliases the member at the same position,
    ''' e.g. 空 = Blank = 2.
    ''' </summary>
    Public Enum EnumBlankType
        None
        Normal
        Blank
        Slash
        Hyphen
        ゼロ = Normal
        空 = Blank
        横棒 = Slash
        ならんだ横棒 = Hyphen
    End Enum

    Public Enum Enum2RetsuType
        A_B_C
        A_BC
        AB_C
    End Enum

    Public Enum EnumKantenType
        Normal
        Kanten3
        Syoken
    End Enum

    Public Enum EnumRetsuNenType
        Col1_2_3_Nen
        Col1_2_Nen
    End Enum

    Public Enum EnumKomokuShintaiSokutei
        Type1
        Type2
        Type3
        Type4
    End Enum

    ''' <summary>
    ''' B and C follow on as 2 and 3.
    ''' </summary>
    Public Enum EnumPattern
        A = 1
        B
        C
    End Enum

#Region "【バージョン2015用】"

    '帳票種類
    Public Enum EnumReport
        Nenkan
        Gakki
        None
    End Enum

    ''' <summary>
    ''' 未定義 = -1 lies below 全学期 = 0, the next two members take 1 and 2, and Gakki1 to Gakki3 alias
    ''' these three in order.
    ''' </summary>
    Public Enum EnumGakkiDrawType
        未定義 = -1
        全学期 = 0
        当該学期まで
        学期を１と２３に分ける
        Gakki1 = 全学期
        Gakki2 = 当該学期まで
        Gakki3 = 学期を１と２３に分ける
    End Enum

    '用紙の種類
    Public Enum EnumPage
        ALL     '"全て"   2012作成用 
        Hyoshi  '"表紙"
        Gakusyu '"学習のようす"
        Seikatsu    '"生活のようす"
        Syuryosyo   '"修了証"
        ''' <summary>
        ''' Kihon jumps to 9, leaving 5 through 8 without names; the members before it take 0
        ''' through 4.
        ''' </summary>
        Kihon = 9   '"基本データ"
    End Enum

    ''' <summary>
    ''' 学期表示 = 1 and 年間表示 = 2, while 自動 is listed last but holds 0, the default value of the type.
    ''' </summary>
    Public Enum EnumGakiNenkan
        学期表示 = 1
        年間表示
        自動 = 0
    End Enum

#End Region

    '確定フラグの区分(TsutiSystem.KakuteiFlgの添字)
    Public Enum EnumKakuteiGrp
        ''' <summary>
        ''' Values run from 1 (Basic) to 6 (JidoKojinTab), so no member selects index 0.
        ''' </summary>
        Basic = 1
        HyoshiTab
        GakusyuTab
        SeikatsuTab
        SyuryosyoTab
        JidoKojinTab
    End Enum

    '更新対象のページ(民情:表紙)
    Public Enum USERSHURUI1
        民情 = 1
    End Enum

    Public Const C_児童名 As String = "山田　三郎"
    Public Const C_児童ふりがな As String = "やまだ　さぶろう"
    Public Const C_先生名 As String = "山田　一郎"
    Public Const C_保護者名 As String = "山田　次郎"
    Public Const C_組名 As String = "組"

    '学期名
    Public Const G_GakkiMei1 As String = "１学期"
    Public Const G_GakkiMei2 As String = "２学期"
    Public Const G_GakkiMei3 As String = "３学期"
    Public Const G_GakkiMeiF As String = "前　期"
    Public Const G_GakkiMeiS As String = "後　期"
    Public Const G_GakkiMeiN As String = "年　間"

    Public Const C_LinkImage As String = "リンク画像"
    ''' <summary>
    ''' Holds only a file name, with no folder part.
    ''' </summary>
    Public Const C_TsutiData As String = "TuchiData.db"

    ''' <summary>
    ''' Size is a structure, so both sizes read as width 0 and height 0 until assigned.
    ''' </summary>
    Public C_用紙サイズA4 As Size
    Public C_用紙サイズA3 As Size


    '２行、３行数値
    Public C_Month() As Integer

    '出欠の記録(他の年度を固定的にするため)
    Public C_出欠の記録項目1() As String
    ''' <summary>
    ''' Like C_出欠の記録項目1 above, this array has no initializer and stays Nothing until assigned, so
    ''' indexing it earlier raises NullReferenceException.
    ''' </summary>
    Public C_出欠の記録項目2() As String

    '学習のようす
    Public Const F_学習のようす1 As String = "教科名"
    ''' <summary>
    ''' 教科名 also appears in F_教科別所見1, and 項目 and 評価 recur across several groups, so matching against
    ''' these strings cannot tell which group a name came from.
    ''' </summary>
    Public Const F_学習のようす2 As String = "評定"
    Public Const F_学習のようす3 As String = "観点"
    Public Const F_学習のようす4 As String = "項目"
    Public Const F_学習のようす5 As String = "評価A"
    Public Const F_学習のようす6 As String = "評価B"
    Public Const F_学習のようす7 As String = "評価C"
    Public Const F_学習のようす8 As String = "評価D"
    Public Const F_学習のようす9 As String = "評価E"
    Public Const F_学習のようす10 As String = "評価AB"
    Public Const F_学習のようす11 As String = "評価BC"
    Public Const F_学習のようす12 As String = "評価"

    '教科別所見
    Public Const F_教科別所見1 As String = "教科名"
    Public Const F_教科別所見2 As String = "項目"
    Public Const F_教科別所見3 As String = "評価"


    '生活のようす
    Public Const F_生活のようす1 As String = "観点"
    Public Const F_生活のようす2 As String = "項目"
    Public Const F_生活のようす3 As String = "評価A"
    Public Const F_生活のようす4 As String = "評価B"
    Public Const F_生活のようす5 As String = "評価C"
    Public Const F_生活のようす6 As String = "評価AB"
    Public Const F_生活のようす7 As String = "評価BC"
    Public Const F_生活のようす8 As String = "評価"

    '総合的な学習の時間
    Public Const F_総合的な学習の時間1 As String = "学習活動"
    Public Const F_総合的な学習の時間2 As String = "観点"
    Public Const F_総合的な学習の時間3 As String = "評価"

    '外国語活動の記録
    Public Const F_外国語活動の記録1 As String = "知識・技能"
    Public Const F_外国語活動の記録2 As String = "思考・判断・表現"
    Public Const F_外国語活動の記録3 As String = "主体的に学習に取組む態度"
    Public Const F_外国語活動の記録4 As String = "評価"

    '特別活動の記録
    Public Const F_特別活動の記録1 As String = "学級活動"
    ''' <summary>
    ''' Each activity name is followed by a constant holding the same text with 評価 appended, e.g.
    ''' 学級活動 and 学級活動評価.
    ''' </summary>
    Public Const F_特別活動の記録2 As String = "学級活動評価"
    Public Const F_特別活動の記録3 As String = "児童会活動"
    Public Const F_特別活動の記録4 As String = "児童会活動評価"
    Public Const F_特別活動の記録5 As String = "クラブ活動"
    Public Const F_特別活動の記録6 As String = "クラブ活動評価"
    Public Const F_特別活動の記録7 As String = "学校行事"
    Public Const F_特別活動の記録8 As String = "学校行事評価"
    Public Const F_特別活動の記録9 As String = "活動のようす"

    '読書冊数
    Public Const F_読書冊数 As String = "読書冊数"
    ''' <summary>
    ''' These add a bracketed suffix to the 読書冊数 text, so they never equal the base name.
    ''' </summary>
    Public Const F_読書冊数_冊 As String = "読書冊数(冊)"
    Public Const F_読書冊数_学期名 As String = "読書冊数(学期名)"

    '身体情報
    Public Const F_全国_身長_男 As String = "全国_身長_男"
    ''' <summary>
    ''' The 18 names combine scope (national, prefecture, this school), measurement (height, weight,
    ''' sitting height) and sex: 3 × 3 × 2 = 18.
    ''' </summary>
    Public Const F_全国_身長_女 As String = "全国_身長_女"
    Public Const F_全国_体重_男 As String = "全国_体重_男"
    Public Const F_全国_体重_女 As String = "全国_体重_女"
    Public Const F_全国_座高_男 As String = "全国_座高_男"
    Public Const F_全国_座高_女 As String = "全国_座高_女"

    Public Const F_都道府県_身長_男 As String = "都道府県_身長_男"
    Public Const F_都道府県_身長_女 As String = "都道府県_身長_女"
    Public Const F_都道府県_体重_男 As String = "都道府県_体重_男"
    Public Const F_都道府県_体重_女 As String = "都道府県_体重_女"
    Public Const F_都道府県_座高_男 As String = "都道府県_座高_男"
    Public Const F_都道府県_座高_女 As String = "都道府県_座高_女"

    Public Const F_本校_身長_男 As String = "本校_身長_男"
    Public Const F_本校_身長_女 As String = "本校_身長_女"
    Public Const F_本校_体重_男 As String = "本校_体重_男"
    Public Const F_本校_体重_女 As String = "本校_体重_女"
    Public Const F_本校_座高_男 As String = "本校_座高_男"
    Public Const F_本校_座高_女 As String = "本校_座高_女"

    ''' <summary>
    ''' These repeat the 18 names with a full-width unit sign appended: ㎝ for height and sitting
    ''' height, ㎏ for weight.
    ''' </summary>
    Public Const F_全国_身長_男単位 As String = "全国_身長_男(㎝)"
    Public Const F_全国_身長_女単位 As String = "全国_身長_女(㎝)"
    Public Const F_全国_体重_男単位 As String = "全国_体重_男(㎏)"
    Public Const F_全国_体重_女単位 As String = "全国_体重_女(㎏)"
    Public Const F_全国_座高_男単位 As String = "全国_座高_男(㎝)"
    Public Const F_全国_座高_女単位 As String = "全国_座高_女(㎝)"

    Public Const F_都道府県_身長_男単位 As String = "都道府県_身長_男(㎝)"
    Public Const F_都道府県_身長_女単位 As String = "都道府県_身長_女(㎝)"
    Public Const F_都道府県_体重_男単位 As String = "都道府県_体重_男(㎏)"
    Public Const F_都道府県_体重_女単位 As String = "都道府県_体重_女(㎏)"
    Public Const F_都道府県_座高_男単位 As String = "都道府県_座高_男(㎝)"
    Public Const F_都道府県_座高_女単位 As String = "都道府県_座高_女(㎝)"

    Public Const F_本校_身長_男単位 As String = "本校_身長_男(㎝)"
    Public Const F_本校_身長_女単位 As String = "本校_身長_女(㎝)"
    Public Const F_本校_体重_男単位 As String = "本校_体重_男(㎏)"
    Public Const F_本校_体重_女単位 As String = "本校_体重_女(㎏)"
    Public Const F_本校_座高_男単位 As String = "本校_座高_男(㎝)"
    Public Const F_本校_座高_女単位 As String = "本校_座高_女(㎝)"

    Public Const F_身長 As String = "身長"
    Public Const F_体重 As String = "体重"
    Public Const F_座高 As String = "座高"
    Public Const F_視力右 As String = "視力右"
    Public Const F_視力左 As String = "視力左"
    Public Const F_視力両 As String = "視力両"
    Public Const F_聴力右 As String = "聴力右"
    Public Const F_聴力左 As String = "聴力左"
    Public Const F_聴力両 As String = "聴力両"
    Public Const F_身体測定日年 As String = "身体測定日年"
    Public Const F_身体測定日月 As String = "身体測定日月"
    Public Const F_身体測定日日 As String = "身体測定日日"
    Public Const F_身体情報メモ As String = "身体情報メモ"

    ''' <summary>
    ''' These use half-width cm and kg, unlike the full-width ㎝ and ㎏ above, so the two sets never
    ''' share a spelling.
    ''' </summary>
    Public Const F_身長単位 As String = "身長(cm)"
    Public Const F_体重単位 As String = "体重(kg)"
    Public Const F_座高単位 As String = "座高(cm)"

    '都道府県名
    Public C_TDFK() As String

    '選択、ロック色
    Public G_CLR_Select As Color
    ''' <summary>
    ''' Until assigned, these colors are Color.Empty, which compares unequal to every named color.
    ''' </summary>
    Public G_CLR_Locked As Color
    Public G_CLR_Midashi As Color
    Public G_CLR_Normal As Color
    Public G_CLR_Line As Color
    Public G_CLR_Link As Color
    Public G_CLR_SelectLink As Color

End Module
