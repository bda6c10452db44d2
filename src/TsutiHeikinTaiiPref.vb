''' <summary>
''' Prefills itself with 48 default TsutiHeikinTaiiValue entries, indexes 0 to 47.
''' </summary>
Public Class TsutiHeikinTaiiPref
    Inherits List(Of TsutiHeikinTaiiValue)

    Public Sub New()

        For i As Integer = 0 To 47
            Me.Add(New TsutiHeikinTaiiValue)
        Next

    End Sub

End Class
