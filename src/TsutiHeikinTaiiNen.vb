''' <summary>
''' 学年ごとの都道府県別の平均体位。(学年, 番号)で引き、番号0は全国。
''' </summary>
Public Class TsutiHeikinTaiiNen
    Inherits List(Of TsutiHeikinTaiiPref)

    Public Sub New()
        For i As Integer = 0 To 6
            Add(New TsutiHeikinTaiiPref)
        Next
    End Sub

    Default Public Overloads ReadOnly Property Item(ByVal intNen As Integer, ByVal intPref As Integer) As TsutiHeikinTaiiValue
        Get
            Return MyBase.Item(intNen)(intPref)
        End Get
    End Property

    ''' <summary>
    ''' 平均体位のCSV(学年,番号,都道府県,身長男,身長女,体重男,体重女,座高男,座高女)を読み、値はOkiの項目に入れる。学年が数字でない行(注記・見出し)は読まない
    ''' </summary>
    Public Sub Load(ByVal strFileName As String)
        For Each strLine As String In IO.File.ReadAllLines(strFileName)
            Dim strItem() As String = strLine.Split(","c)
            If Not IsNumeric(strItem(0)) Then Continue For
            With Item(CInt(strItem(0)), CInt(strItem(1)))
                .TDFK = strItem(2)
                .OkiSinBoy = strItem(3) : .OkiSinGir = strItem(4)
                .OkiTaiBoy = strItem(5) : .OkiTaiGir = strItem(6)
                .OkiZakBoy = strItem(7) : .OkiZakGir = strItem(8)
            End With
        Next
    End Sub

    ''' <summary>都道府県(TDFKの値、または番号)の番号。見つからなければ0(全国)</summary>
    Public Function GetPref(ByVal intNen As Integer, ByVal strTDFK As String) As Integer
        Dim intIndex As Integer = MyBase.Item(intNen).FindIndex(Function(v) Not String.IsNullOrEmpty(v.TDFK) AndAlso v.TDFK = strTDFK)
        If intIndex > 0 Then Return intIndex
        If IsNumeric(strTDFK) AndAlso CInt(strTDFK) > 0 AndAlso CInt(strTDFK) < MyBase.Item(intNen).Count Then Return CInt(strTDFK)
        Return 0
    End Function
End Class
