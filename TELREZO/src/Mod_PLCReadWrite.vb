''' <summary>
''' Supplies display text for a PLC condition editor: generated output names, localized labels for
''' flags, timers and cycle timers, unit and bit-mask strings, and the labels of condition nodes
''' rebuilt from saved data. The flag, timer and cycle-timer arrays in BigConfig.PLC are filled
''' lazily by whichever getter touches them first, so the list and name functions share that state
''' and either may allocate it. RestoreNode relies on those name getters and on GetStrByValueType to
''' turn a stored _PlcNode's action codes and parameters back into node fields and label text. All
''' language choices go through GetLanStr, which reads the global Language setting.
''' </summary>
Module Mod_PLCReadWrite
    Public Const Max_Count As Integer = 100
    Public Const Max_Flag_Count As Integer = 200
    Public PLC_Varb_Str(Max_Count - 1) As String
    ''' <summary>
    ''' A module's Sub New runs once before the module is first used, so PLC_Varb_Str is filled
    ''' before any caller reads it.
    ''' </summary>
    Sub New()
        Dim tempList As List(Of String) = New List(Of String)()
        For i As Integer = 0 To Max_Count - 1
            ' Addition binds tighter than &, so names are one-based: index 0 becomes "X1" and
            ' index 99 becomes "X100", matching the "X" & value + 1 form used in
            ' GetStrByValueType.
            PLC_Varb_Str(i) = "X" & i + 1
        Next
    End Sub

    Public Function getPLC_Flag_Str() As String()
        Dim tempList As List(Of String) = New List(Of String)()
        ' An existing array is read for all Max_Flag_Count entries and is expected to hold at
        ' least that many, with titles returned as stored.
        If Not BigConfig.PLC.PlcFlag Is Nothing Then
            For i As Integer = 0 To Max_Flag_Count - 1
                tempList.Add(BigConfig.PLC.PlcFlag(i).title)
            Next
            Return tempList.ToArray()
        Else
            ' When no flags exist yet, 200 entries are created, each with id equal to its index
            ' and a one-based localized title, for example "Flag# 1" for index 0 when the language
            ' is English.
            ReDim BigConfig.PLC.PlcFlag(Max_Flag_Count - 1)
            For i As Integer = 0 To Max_Flag_Count - 1
                BigConfig.PLC.PlcFlag(i).id = i
                BigConfig.PLC.PlcFlag(i).title = GetLanStr("标志", "Flag# ", " 標誌") & i + 1
                tempList.Add(BigConfig.PLC.PlcFlag(i).title)
            Next
            Return tempList.ToArray()
        End If
    End Function
    ''' <summary>
    ''' Allocates the flag table on first use in the same way as getPLC_Flag_Str, so the title can
    ''' be read straight from the array; id must be within the array bounds.
    ''' </summary>
    Public Function getPLC_Flag_Name(id As Integer) As String
        If BigConfig.PLC.PlcFlag Is Nothing Then
            ReDim BigConfig.PLC.PlcFlag(Max_Flag_Count - 1)
            For i As Integer = 0 To Max_Flag_Count - 1
                BigConfig.PLC.PlcFlag(i).id = i
                BigConfig.PLC.PlcFlag(i).title = GetLanStr("标志", "Flag# ", " 標誌") & i + 1
            Next
        End If
        Return BigConfig.PLC.PlcFlag(id).title
    End Function

    Public Function getPLC_Timer_Str() As String()
        Dim tempList As List(Of String) = New List(Of String)()
        If Not BigConfig.PLC.PlcTimer Is Nothing Then
            For i As Integer = 0 To Max_Count - 1
                ' Unlike the flag list, entries with no title get a default one-based title, and
                ' it is written back into the config so later reads see it.
                If BigConfig.PLC.PlcTimer(i).title Is Nothing Then
                    BigConfig.PLC.PlcTimer(i).title = GetLanStr("定时器", "Timer# ", " 定時器") & i + 1
                    tempList.Add(BigConfig.PLC.PlcTimer(i).title)
                Else
                    tempList.Add(BigConfig.PLC.PlcTimer(i).title)
                End If
            Next
            Return tempList.ToArray()
        Else
            ' First use allocates Max_Count timers and titles every entry, so the list always has
            ' Max_Count items.
            ReDim BigConfig.PLC.PlcTimer(Max_Count - 1)
            For i As Integer = 0 To Max_Count - 1
                BigConfig.PLC.PlcTimer(i).title = GetLanStr("定时器", "Timer# ", " 定時器") & i + 1
                tempList.Add(BigConfig.PLC.PlcTimer(i).title)
            Next
            Return tempList.ToArray()
        End If
    End Function
    Public Function getPLC_Timer_Name(id As Integer) As String
        If BigConfig.PLC.PlcTimer Is Nothing Then
            ReDim BigConfig.PLC.PlcTimer(Max_Count - 1)
            For i As Integer = 0 To Max_Count - 1
                BigConfig.PLC.PlcTimer(i).title = GetLanStr("定时器", "Timer# ", " 定時器") & i + 1
            Next
        End If
        ' A timer with no title gets the default label for display but, unlike getPLC_Timer_Str,
        ' it is not stored back.
        If BigConfig.PLC.PlcTimer(id).title Is Nothing Then
            Return GetLanStr("定时器", "Timer# ", " 定時器") & id + 1
        Else
            Return BigConfig.PLC.PlcTimer(id).title
        End If
    End Function

    Public Function getPLC_CycTimer_Str() As String()
        Dim tempList As List(Of String) = New List(Of String)()
        If Not BigConfig.PLC.PlcCycTimer Is Nothing Then
            For i As Integer = 0 To Max_Count - 1
                ' Same lazy titling as the timer list, using the cycle timer label and writing
                ' missing titles back into the config.
                If BigConfig.PLC.PlcCycTimer(i).title Is Nothing Then
                    BigConfig.PLC.PlcCycTimer(i).title = GetLanStr("周期定时器", "Cycle Timer# ", "週期定時器") & i + 1
                    tempList.Add(BigConfig.PLC.PlcCycTimer(i).title)
                Else
                    tempList.Add(BigConfig.PLC.PlcCycTimer(i).title)
                End If
            Next
            Return tempList.ToArray()
        Else
            ReDim BigConfig.PLC.PlcCycTimer(Max_Count - 1)
            For i As Integer = 0 To Max_Count - 1
                BigConfig.PLC.PlcCycTimer(i).title = GetLanStr("周期定时器", "Cycle Timer# ", "週期定時器") & i + 1
                tempList.Add(BigConfig.PLC.PlcCycTimer(i).title)
            Next
            Return tempList.ToArray()
        End If
    End Function
    Public Function getPLC_CycTimer_Name(id As Integer) As String
        If BigConfig.PLC.PlcCycTimer Is Nothing Then
            ReDim BigConfig.PLC.PlcCycTimer(Max_Count - 1)
            For i As Integer = 0 To Max_Count - 1
                BigConfig.PLC.PlcCycTimer(i).title = GetLanStr("周期定时器", "Cycle Timer# ", "週期定時器") & i + 1
            Next
        End If
        ' Missing cycle timer titles are formatted for display only and not saved.
        If BigConfig.PLC.PlcCycTimer(id).title Is Nothing Then
            Return GetLanStr("周期定时器", "Cycle Timer# ", "週期定時器") & id + 1
        Else
            Return BigConfig.PLC.PlcCycTimer(id).title
        End If
    End Function

    ''' <summary>
    ''' Rebuilds a leaf node from a stored _PlcNode: action0 picks the condition type, parameters(0)
    ''' usually holds the main operand, and for comparison types action1 is the operator, with
    ''' parameters 1 and 2 holding the operand types and values. Each case also sets the node's
    ''' label text.
    ''' </summary>
    Public Sub RestoreNode(ByRef tempNode As PLC_Condition_Node, PN As Mod_Structs._PlcNode)
        tempNode.NodeType = Enum_NodeType.Leaf
        tempNode.NodeConditionType = CType(CByte(PN.action0), Enum_NodeConditionType)
        Select Case PN.action0
            Case Enum_NodeConditionType.Flag
                tempNode.Source = PN.parameters(0).value
                ' The name lookup may allocate the flag table if it does not exist yet.
                tempNode.LblTop.Text = getPLC_Flag_Name(tempNode.Source)
            Case Enum_NodeConditionType.Counter
                tempNode.Counter = PN.parameters(0).value
                ' Counters have no stored titles, so the label is built from the one-based index:
                ' counter 0 shows as "Counter# 1" in English.
                tempNode.LblTop.Text = GetLanStr("计数器", "Counter# ", "計數器") & tempNode.Counter + 1
            Case Enum_NodeConditionType.Timer
                tempNode.Timer = PN.parameters(0).value
                tempNode.LblTop.Text = getPLC_Timer_Name(tempNode.Timer)
            Case Enum_NodeConditionType.CycleTimer
                ' Cycle timers reuse the node's Timer field; only the label lookup differs from
                ' the Timer case.
                tempNode.Timer = PN.parameters(0).value
                tempNode.LblTop.Text = getPLC_CycTimer_Name(tempNode.Timer)
            Case Enum_NodeConditionType.Variable
                tempNode.VariableNum = PN.parameters(0).value
                tempNode.Operator_ID = PN.action1
                tempNode.Value_1_Type = PN.parameters(1).type
                tempNode.Value_2_Type = PN.parameters(2).type
                tempNode.Value_1 = PN.parameters(1).value
                tempNode.Value_2 = PN.parameters(2).value
                ' The variable index picks a name from PLC_Varb_Str, so it must be below
                ' Max_Count.
                tempNode.LblTop.Text = PLC_Varb_Str(tempNode.VariableNum)
                ' For 介于 both bounds are shown around the operator text; any other operator shows
                ' its text followed by the first value only, and the second value is kept but not
                ' displayed.
                If tempNode.Operator_ID = Enum_Operator.介于 Then
                    tempNode.LblBottom.Text = GetStrByValueType(tempNode.Value_1_Type, tempNode.Value_1) & PLC_Define.Str_Operator_C(tempNode.Operator_ID) &
                        GetStrByValueType(tempNode.Value_2_Type, tempNode.Value_2)
                Else
                    tempNode.LblBottom.Text = PLC_Define.Str_Operator_C(tempNode.Operator_ID) & GetStrByValueType(tempNode.Value_1_Type, tempNode.Value_1)
                End If
            Case Enum_NodeConditionType.Computation
                tempNode.VariableNum = PN.parameters(0).value
                tempNode.Operator_ID = PN.action1
                tempNode.Value_1_Type = PN.parameters(1).type
                tempNode.Value_2_Type = PN.parameters(2).type
                tempNode.Value_1 = PN.parameters(1).value
                tempNode.Value_2 = PN.parameters(2).value
                ' Same layout as the Variable case, but the top label comes from GetVarStrById
                ' instead of the generated output names.
                tempNode.LblTop.Text = GetVarStrById(tempNode.VariableNum)
                If tempNode.Operator_ID = Enum_Operator.介于 Then
                    tempNode.LblBottom.Text = GetStrByValueType(tempNode.Value_1_Type, tempNode.Value_1) & PLC_Define.Str_Operator_C(tempNode.Operator_ID) &
                        GetStrByValueType(tempNode.Value_2_Type, tempNode.Value_2)
                Else
                    tempNode.LblBottom.Text = PLC_Define.Str_Operator_C(tempNode.Operator_ID) & GetStrByValueType(tempNode.Value_1_Type, tempNode.Value_1)
                End If
            Case Enum_NodeConditionType.ConfigSet
                tempNode.VariableNum = PN.parameters(0).value
                tempNode.Operator_ID = PN.action1
                tempNode.Value_1_Type = PN.parameters(1).type
                tempNode.Value_2_Type = PN.parameters(2).type
                tempNode.Value_1 = PN.parameters(1).value
                tempNode.Value_2 = PN.parameters(2).value
                ' The operand is formatted through GetStrByValueType with the fixed value type 3
                ' rather than a stored type.
                tempNode.LblTop.Text = GetStrByValueType(3, tempNode.VariableNum)
                If tempNode.Operator_ID = Enum_Operator.介于 Then
                    tempNode.LblBottom.Text = GetStrByValueType(tempNode.Value_1_Type, tempNode.Value_1) & PLC_Define.Str_Operator_C(tempNode.Operator_ID) &
                        GetStrByValueType(tempNode.Value_2_Type, tempNode.Value_2)
                Else
                    tempNode.LblBottom.Text = PLC_Define.Str_Operator_C(tempNode.Operator_ID) & GetStrByValueType(tempNode.Value_1_Type, tempNode.Value_1)
                End If
            Case Enum_NodeConditionType.Time
                ' A time window keeps a type and a value for each of start hour, start minute, end
                ' hour and end minute, in parameters 0 to 3.
                With tempNode
                    .StartTime_Hour_Type = PN.parameters(0).type
                    .StartTime_Hour = PN.parameters(0).value
                    .StartTime_Min_Type = PN.parameters(1).type
                    .StartTime_Min = PN.parameters(1).value
                    .EndTime_Hour_Type = PN.parameters(2).type
                    .EndTime_Hour = PN.parameters(2).value
                    .EndTime_Min_Type = PN.parameters(3).type
                    .EndTime_Min = PN.parameters(3).value
                End With
                ' The calendar cases below store their type and value pairs, but their labels are
                ' fixed English text whatever the language.
                tempNode.LblTop.Text = "Time"
            Case Enum_NodeConditionType.DayOfWeek
                tempNode.DayOfWeek_Type = PN.parameters(0).type
                tempNode.DayOfWeek = PN.parameters(0).value
                tempNode.LblTop.Text = "DayOfWeek"
            Case Enum_NodeConditionType.DayOfMonth
                tempNode.DayOfMonth_L_Type = PN.parameters(0).type
                tempNode.DayOfMonth_L = PN.parameters(0).value
                tempNode.DayOfMonth_H_Type = PN.parameters(1).type
                tempNode.DayOfMonth_H = PN.parameters(1).value
                tempNode.LblTop.Text = "DayOfMonth"
            Case Enum_NodeConditionType.WeekInMonth
                tempNode.WeekInMonth_Type = PN.parameters(0).type
                tempNode.WeekInMonth = PN.parameters(0).value
                tempNode.LblTop.Text = "Week"
            Case Enum_NodeConditionType.Month
                tempNode.Month_Type = PN.parameters(0).type
                tempNode.Month = PN.parameters(0).value
                tempNode.LblTop.Text = "Month"
            Case Enum_NodeConditionType.Year
                tempNode.Year_Type = PN.parameters(0).type
                tempNode.Year = PN.parameters(0).value
                tempNode.LblTop.Text = "Year"
            ' Unknown condition types leave only the node type and condition type set, with the
            ' labels unchanged.
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' Turns an operand into label text according to its type; any type not handled here, and any
    ''' configuration key that cannot be found, shows as "--".
    ''' </summary>
    Friend Function GetStrByValueType(valueType As Integer, value As Double) As String
        Select Case valueType
            Case Enum_valueType.数值
                ' The Double is converted to its string form implicitly.
                Return value
            Case Enum_valueType.输出
                ' Output indexes are zero-based, so a value of 4 is shown as "X5", the same naming
                ' as PLC_Varb_Str.
                Return "X" & value + 1
            Case Enum_valueType.变量
                Return Common.GetVarStrById(value)
            Case Enum_valueType.配置值
                Dim tempDic As Dictionary(Of Integer, String) = New Dictionary(Of Integer, String)()
                ' The configuration dictionary is fetched fresh on every call, and the empty
                ' dictionary created just above is replaced.
                tempDic = Common.GetConfigSetDic()
                If tempDic.ContainsKey(value) Then
                    Return tempDic(value)
                Else
                    Return "--"
                End If
            Case Else
                Return "--"
        End Select
    End Function
    ''' <summary>
    ''' Flattens a 2-D byte array row by row into integers. With Nums = -1 all rows are copied;
    ''' otherwise only the first Nums rows are. For a 3x4 source with Nums = 2 the result has 8
    ''' items and Source(1,2) lands at 1*4+2 = 6. Nums = 0 gives an empty array, and Nums must not
    ''' exceed the number of rows.
    ''' </summary>
    Public Function TwoToOneArray(Source(,) As Byte, Optional Nums As Int16 = -1) As Integer()
        If Nums = -1 Then
            Dim array(Source.Length - 1) As Integer
            For i As Integer = 0 To Source.GetLength(0) - 1
                For j As Integer = 0 To Source.GetLength(1) - 1
                    array(i * Source.GetLength(1) + j) = Source(i, j)
                Next
            Next
            Return array
        Else
            Dim array(Nums * Source.GetLength(1) - 1) As Integer
            For i As Integer = 0 To Nums - 1
                For j As Integer = 0 To Source.GetLength(1) - 1
                    array(i * Source.GetLength(1) + j) = Source(i, j)
                Next
            Next
            Return array
        End If
    End Function

    Public Function ByteArrToIntArr(Source() As Byte) As Integer()
        ' Each byte is widened to an Integer at the same index; an empty input gives an empty
        ' result.
        Dim array(Source.Length - 1) As Integer
        For i As Integer = 0 To Source.GetLength(0) - 1
            array(i) = Source(i)
        Next
        Return array
    End Function
    Public Function GetUnit(InstrumentValue As Byte) As String
        ' Select Case uses the first matching branch; codes not listed fall into Case Else and get
        ' an empty unit, as do the codes that return "" explicitly.
        Select Case InstrumentValue
            Case 0 To 5, 7 To 12
                Return "V"
            Case 6, 13
                Return "Hz"
            Case 14 To 17
                Return "A"
            Case 18 To 21
                Return "kW"
            Case 53
                Return "" '功率因素
            Case 54
                Return "" '频率 hz
            Case 22 To 25
                Return "kvar"
            Case 26 To 29
                Return "kVA"
            Case 34
                Return "r/min"
            Case 35, 46
                Return "V"
            Case 36, 75
                Return "°C"
            Case 37
                Return "kPa"
            Case 38
                Return "%"
            Case 39, 40
                Return "" '运行模式，机组状态
            Case 41, 44, 45
                Return "kWh"
            Case 42
                Return "kvarh"
            Case 43
                Return "kVAh"
            Case 47, 49, 51
                Return "h"
            Case 48, 50
                Return ""
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Builds a comma-separated list of the names whose bits are set in value, using the name array
    ''' for the current language. A value of 0 returns a not-used label instead; the Chinese label
    ''' is shared by both Chinese languages.
    ''' </summary>
    Public Function GetDisplayStr(value As UInt32, Str_C() As String, Str_E() As String, Str_TW() As String) As String
        Dim tempStr() As String
        Select Case Language
            Case _Language.简体中文
                If value = 0 Then
                    Return "未使用"
                End If
                tempStr = Str_C
            Case _Language.繁体中文
                If value = 0 Then
                    Return "未使用"
                End If
                tempStr = Str_TW
            Case Else
                If value = 0 Then
                    Return "No Used"
                End If
                tempStr = Str_E
        End Select
        '从低位向高位组成显示的字符串
        Dim tempDisplayStr As String = ""
        ' Bits are read from lowest to highest, so value 5 (binary 101) with names a, b, c gives
        ' "a,c". Bits beyond the end of the array are ignored, so if only such bits are set the
        ' result is an empty string.
        For i As Integer = 0 To tempStr.Length - 1
            ' Shift binds tighter than And, so this tests bit i of value.
            If (value >> i And 1) = 1 Then
                ' A comma is added only before the second and later names, so the list never
                ' starts with a comma.
                tempDisplayStr = IIf(tempDisplayStr = "", "", tempDisplayStr & ",") & tempStr(i)
            End If
        Next
        Return tempDisplayStr
    End Function
    Public Function GetLanStr(Str_C As String, Str_E As String, Str_TW As String) As String
        ' Any Language value other than the two Chinese options falls back to the English text.
        Select Case Language
            Case _Language.简体中文
                Return Str_C
            Case _Language.繁体中文
                Return Str_TW
            Case Else
                Return Str_E
        End Select
    End Function
    ''' <summary>
    ''' Maps a stored index onto a combo box: -1 when the box is empty, 0 when num is past the last
    ''' item, otherwise num itself. For example, with 5 items, num 5 gives 0 and num 3 gives 3;
    ''' negative numbers are returned unchanged.
    ''' </summary>
    Public Function GetSelectIndexByNum(num As Integer, cbo As ComboBox) As Integer
        If cbo.Items.Count = 0 Then
            Return -1
        Else
            If cbo.Items.Count <= num Then
                Return 0
            Else
                Return num
            End If
        End If
    End Function
    '获取数组Dictionary(Of Integer, Integer) 中 对于key的 Value
    Public Function GetValueByKey(dic As Dictionary(Of Integer, Integer), key As Integer) As Integer
        ' A missing key returns 0, which callers cannot tell apart from a stored value of 0.
        If dic.ContainsKey(key) = True Then
            Return dic(key)
        Else
            Return 0
        End If
    End Function


End Module
