''' <summary>
''' 一人分の通知表データ
''' </summary>
Public Class TsutiPage
    ''' <summary>通知表表紙、児童名、担任からの一言等</summary>
    Public Property HYOSHI As TsutiHyoshi
    ''' <summary>各教科および特別の教科における学習の状況</summary>
    Public Property GAKUSYU As TsutiGakusyu
    ''' <summary>生活の様子</summary>
    Public Property SEIKATSU As TsutiSeikatsu
    ''' <summary>修了の認定、修了式を欠席した時の様子、その他</summary>
    Public Property SYURYOSYO As TsutiSyuryosyo
    ''' <summary>
    ''' 通知表ページを新規作成する
    ''' </summary>
    Public Sub New(intNen As Integer)
        ' The four sections are created before any Nen is assigned, because setting Nen on a
        ' section that is still Nothing would throw a NullReferenceException.
        HYOSHI = New TsutiHyoshi()
        GAKUSYU = New TsutiGakusyu()
        SEIKATSU = New TsutiSeikatsu()
        SYURYOSYO = New TsutiSyuryosyo()

        ' The same intNen is copied into all four sections, so a new page starts with its parts
        ' agreeing on Nen; later changes to one section's Nen are not propagated to the others.
        HYOSHI.Nen = intNen
        GAKUSYU.Nen = intNen
        SEIKATSU.Nen = intNen
        SYURYOSYO.Nen = intNen
    End Sub
End Class

''' <summary>
''' 通知表所定データ以外の記述に用いる
''' </summary>
Public Class TsutiYobiItem
    ''' <summary>
    ''' Until assigned, each S property is Nothing rather than an empty string.
    ''' </summary>
    Public Property S1 As String
    Public Property S2 As String
    Public Property S3 As String
    Public Property S4 As String
    Public Property S5 As String
    ''' <summary>
    ''' Until assigned, each N property reads 0.
    ''' </summary>
    Public Property N1 As Decimal
    Public Property N2 As Decimal
    Public Property N3 As Decimal
    Public Property N4 As Decimal
    Public Property N5 As Decimal
End Class
