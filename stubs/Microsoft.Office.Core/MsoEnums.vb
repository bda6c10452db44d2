' Stand-in for the Microsoft.Office.Core enums (Office type library) that the Excel interop
' stand-in takes.
Namespace Microsoft.Office.Core
    Public Enum MsoTriState
        msoTrue = -1
        msoFalse = 0
    End Enum
    Public Enum MsoAutoShapeType
        msoShapeRectangle = 1
    End Enum
End Namespace
