''' <summary>
''' Holds one TsuikaDataInfo per year, positioned so that each index equals the number given to its
''' constructor: 0 for the whole and 1 to 6 for each year.
''' </summary>
Public Class TsuikaDataNen
    Inherits List(Of TsuikaDataInfo)
#Region "New"
    Public Sub New()
        '-----------------------------------------------------------------------
        '機能:コンストラクタ(年数分要素を追加)
        '引数:なし
        '
        '戻値:なし
        '-----------------------------------------------------------------------
        For i As Integer = 0 To 6   ' 0:全体, 1 ～ 6:年生
            Add(New TsuikaDataInfo(i))
        Next
    End Sub
    Public Sub InitializeSet(prmGaki As Boolean)
        '-----------------------------------------------------------------------
        '機能:初期値設定
        '引数:prmGaki	:学期フラグ
        '
        '戻値:なし
        '-----------------------------------------------------------------------
        For i As Integer = 1 To 6   ' 1 ～ 6:年生
            ' Index 0 is left untouched, and each year is initialized before its SetMap call.
            Me(i).InitializeSet(prmGaki)
            Me(i).SetMap()
        Next
    End Sub
#End Region

End Class
