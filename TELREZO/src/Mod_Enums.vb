''' <summary>
''' Byte-backed enumerations describing node conditions: comparison operator, condition kind,
''' polarity, display style and colour.
''' </summary>
Public Enum Comparison_Operator As Byte
    ' 小于
    小于
    ' 小于等于
    小于等于
    ' 等于
    等于
    ' 大于
    大于
    ' 大于等于
    大于等于
    ' 大于小于
    大于小于
End Enum
''' <summary>
''' Members number from zero in declaration order, so Flag is 0 and Year is 12.
''' </summary>
Public Enum Enum_NodeConditionType As Byte
    Flag
    Counter
    Timer
    CycleTimer
    Variable
    Computation
    ConfigSet
    Time
    DayOfWeek
    DayOfMonth
    WeekInMonth
    Month
    Year
End Enum
Public Enum Enum_NodePolarity As Byte
    NormallyOpen
    NormallyClosed
End Enum
Public Enum Enum_NodeDisplayType As Byte
    Display_Normal
    Display_Last
    Display_Line
    Display_LineLast
End Enum
Public Enum Enum_NodeColor As Byte
    Blank
    Red
    Blue
End Enum
