''' <summary>
''' Keeps a table of 23 string keys, each mapped to a Boolean that starts False and is switched on
''' or off through SetAutoFontControl. The constructor fills 13 fixed keys and 10 numbered keys in
''' one pass. Callers read a key's flag through the inherited Hashtable indexer.
''' </summary>
Public Class TsutiKinsoku
    Inherits Hashtable

    Public Const C_特別活動の記録_活動のようす As String = "特別活動の記録_活動のようす"
    Public Const C_総合的な学習の時間_評価 As String = "総合的な学習の時間_評価"
    Public Const C_外国語活動の記録1 As String = "外国語活動の記録_知識・技能"
    Public Const C_外国語活動の記録2 As String = "外国語活動の記録_思考・判断・表現"
    Public Const C_外国語活動の記録3 As String = "外国語活動の記録_主体的に学習に取組む態度"
    Public Const C_外国語活動の記録4 As String = "外国語活動の記録_評価"
    Public Const C_総合所見 As String = "総合所見"
    Public Const C_交流級所見 As String = "交流級所見"
    Public Const C_教科別所見_項目 As String = "教科別所見_項目"
    Public Const C_教科別所見_評価 As String = "教科別所見_評価"
    Public Const C_学習所見 As String = "学習所見"
    Public Const C_道徳 As String = "道徳"
    Public Const C_出欠備考 As String = "出欠備考"
    Public Const C_予備項目 As String = "予備項目"

    Public Sub New()

        ' Add throws ArgumentException on a duplicate key, so every key here must be distinct.
        Me.Add(C_特別活動の記録_活動のようす, False)
        Me.Add(C_総合的な学習の時間_評価, False)
        Me.Add(C_外国語活動の記録1, False)
        Me.Add(C_外国語活動の記録2, False)
        Me.Add(C_外国語活動の記録3, False)
        Me.Add(C_外国語活動の記録4, False)
        Me.Add(C_総合所見, False)
        Me.Add(C_交流級所見, False)
        Me.Add(C_教科別所見_項目, False)
        Me.Add(C_教科別所見_評価, False)
        Me.Add(C_学習所見, False)
        Me.Add(C_道徳, False)
        Me.Add(C_出欠備考, False)

        ' Adds the numbered keys 予備項目11 to 予備項目20, for example 11 becomes "予備項目11".
        For i As Integer = 11 To 20
            Me.Add(C_予備項目 + i.ToString, False)
        Next

    End Sub

    ''' <summary>
    ''' The Hashtable indexer setter adds a key it does not find, so an unknown or misspelled key
    ''' becomes a new entry instead of raising an error.
    ''' </summary>
    Public Sub SetAutoFontControl(ByVal strKey As String, ByVal blnFlag As Boolean)
        Me.Item(strKey) = blnFlag
    End Sub

End Class
