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

    ''' <summary>都道府県(TDFKの値、または番号)の番号。見つからなければ0(全国)</summary>
    Public Function GetPref(ByVal intNen As Integer, ByVal strTDFK As String) As Integer
        Dim intIndex As Integer = MyBase.Item(intNen).FindIndex(Function(v) Not String.IsNullOrEmpty(v.TDFK) AndAlso v.TDFK = strTDFK)
        If intIndex > 0 Then Return intIndex
        If IsNumeric(strTDFK) AndAlso CInt(strTDFK) > 0 AndAlso CInt(strTDFK) < MyBase.Item(intNen).Count Then Return CInt(strTDFK)
        Return 0
    End Function
End Class
