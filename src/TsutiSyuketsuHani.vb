''' <summary>
''' Holds two integer from/to pairs, set by its constructor.
''' </summary>
Public Class TsutiSyuketsuHani
    Property HanniSyukketsu1 As Integer
    Property HanniSyukketsu2 As Integer
    Property HanniBiko1 As Integer
    Property HanniBiko2 As Integer

    ''' <summary>
    ''' Stores the arguments in order, with no check that a from value is below its to value.
    ''' </summary>
    Public Sub New(prmFrom As Integer, prmTo As Integer, prmBikoFrom As Integer, prmBikoTo As Integer)
        MyClass.HanniSyukketsu1 = prmFrom
        MyClass.HanniSyukketsu2 = prmTo
        MyClass.HanniBiko1 = prmBikoFrom
        MyClass.HanniBiko2 = prmBikoTo
    End Sub
End Class
