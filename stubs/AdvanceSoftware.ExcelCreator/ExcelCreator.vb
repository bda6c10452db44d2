' Stand-in for the enums of AdvanceSoftware.ExcelCreator (an Excel file writer) that the program
' passes to ComControl.ComExcel; ComExcel maps them onto NPOI.
Namespace AdvanceSoftware.ExcelCreator
    ''' <summary>Line kind in the top byte (1 thin, 3 dashed, 4 dotted, 5 thick, 6 double, 7 hair).</summary>
    Public Enum BorderStyle
        Thin = &H1000000
        Hair = &H7000000
    End Enum
    ''' <summary>The low byte is the Excel palette index.</summary>
    Public Enum xlColor
        Black = &H70000008
    End Enum
    Public Enum BoxType
        Box
        Ltc
        Topside
        Inside_Top
        Left
        Right
        Odds
        Evens
    End Enum
    Public Enum HorizontalAlignment
        Left = 21
        Center
        Right
        Distributed = 27
    End Enum
    Public Enum VerticalAlignment
        Top = 1
        Center
        Bottom
        Distributed = 5
    End Enum
    Public Enum Orientation
        Vertical = 101
    End Enum
    <Flags> Public Enum FontStyle
        Regular = 0
        Bold = 1
        Italic = 2
    End Enum
    Public Enum FontULine
        [Single] = 1
    End Enum
End Namespace
