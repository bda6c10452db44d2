' Process-wide shared state used across modules: loaded setting collections, the entity layouts,
' and the current grade, term and page selections. Other code reads and overwrites these values
' directly, so any caller that changes one must restore it itself, as MakeExcel does with G_Gaki.
Option Explicit On

Imports ComTeacher
Imports ComSys
Public Module mdlGlobals

    ''' <summary>
    ''' Carries the flag set during the template run and the current child record used while
    ''' drawing.
    ''' </summary>
    Public G_Manager As TsutiValueManager
    Public G_System As TsutiSystemMain
    Public G_Page As TsutiPages
    Public G_Base As TsutiPages
    Public G_Rectangle As TsutiRectangles
    Public G_DefaultRc As TsutiRectangles
    Public G_Yobi As TsutiYobis
    Public G_Tsuika As TsutiTsuikaNen
    Public G_Betsu As TsutiBetsuList
    Public G_Works As TsutiWorks

    ''' <summary>
    ''' Indexed by grade and then by category; each Buffer holds the entities drawn to Excel.
    ''' </summary>
    Public G_Entities As EntityList
    Public G_Kinsoku As TsutiKinsoku
    Public G_HeikinTaii As TsutiHeikinTaiiNen
    Public G_LinkItemGak As TsuikaDataNen
    Public G_LinkItemNen As TsuikaDataNen

    Public G_Group As TsutiSystemMain = Nothing

    '0.子供共通情報
    Public G_Common As New TsutiCommonInfo
    Public L_SY_GAKI As LIST_SY_GAKI = Nothing

    '1.評価
    '学習集計読込(学年)
    Public G_GAKUSYU_YOSU As LIST_TC_GAKUSYU_YOSU_SAVE = Nothing					'配列変数入れ物
    '学習集計読込(教科)
    Public L_GAKUSYU_YOSU_SUBJECT As LIST_TC_GAKUSYU_YOSU_SUBJECT_SAVE = Nothing					'配列変数入れ物
    '特別活動集計読込(項目)
    Public L_TOKUGAKU_YOSU As LIST_TC_TOKUGAKU_YOSU_SAVE = Nothing					'配列変数入れ物
    '特別活動集計読込(活動)
    Public L_TOKUGAKU_YOSU_SUBJECT As LIST_TC_TOKUGAKU_YOSU_SUBJECT_SAVE = Nothing					'配列変数入れ物

    '2.生活
    '生活集計読込(項目)
    Public L_SEIKATSU_YOSU As LIST_TC_SEIKATSU_YOSU_SAVE = Nothing					'配列変数入れ物
    ''' <summary>
    ''' Grade used by the per-child MakeExcel and by UpdateWorkbook.
    ''' </summary>
    Public G_Gakunen As Integer = 1
    Public G_PageNo As Integer = 1
    ''' <summary>
    ''' Current term; the template MakeExcel overwrites it for each term and then restores it.
    ''' </summary>
    Public G_Gaki As Integer = 1
    Public G_GakusyuGaki As Integer = 1
    Public G_SeikatsuGaki As Integer = 1
    Public G_Panel As TsutiPreviewPanel = Nothing
    Public G_Label As System.Windows.Forms.TextBox = Nothing
    Public G_ExecuteType As EnumExecuteType = EnumExecuteType.書式設定
    Public G_ZoomRitu As Integer = 1

    Public G_TempDir As String = String.Empty
    Public G_TempNo As Integer = 0

    Public G_ImageError As Boolean = False

End Module
