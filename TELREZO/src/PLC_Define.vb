''' <summary>Kind of a ladder condition node: a contact, or a parallel / series group of nodes.</summary>
Public Enum Enum_NodeType
    Leaf
    OR_P
    AND_S
End Enum

''' <summary>Output kinds; the value is the action0 code stored for an output.</summary>
Public Enum Enum_OutBigType
    Flag
    Counter
    Timer
    CycleTimer
    Functions
    Modbus
    Convert
    UI_Bind
End Enum

Public Enum Enum_OutSmallType_Flag
    置位
    复位
    翻转
    脉冲
End Enum

''' <summary>Operators of a variable row; the value is the position in Str_Variable_Operator_C.</summary>
Public Enum Variable_Operator As Byte
    加
    减
    乘
    除
    取余
    绝对值
    最大
    最小
    平均值
    赋值
End Enum

''' <summary>Kind of an operand: a constant, an output X, a computation or a setting.</summary>
Public Enum Enum_valueType
    数值
    输出
    变量
    配置值
End Enum

''' <summary>Comparison of a variable condition; the value is the position in Str_Operator_C.</summary>
Public Enum Enum_Operator
    小于
    小于等于
    等于
    大于
    大于等于
    介于
End Enum

Public Enum PLC_DataType
    PLC_Flag
    PLC_Computation
    PLC_Configuation
    PLC_Timer
    PLC_CycTimer
End Enum

''' <summary>State shared by the ladder editor.</summary>
Module PLC_Define
    ''' <summary>True while Ctrl is held on the PLC page: a drag then copies.</summary>
    Public CtrlPressFlag As Boolean
    ''' <summary>The insert-position marker of the PLC page.</summary>
    Public MarkLine As Control
    ''' <summary>0 inserts a new rung above the marked one, 1 below it.</summary>
    Public InsertLocation As Integer
    Public tempStr As String = ""
    Public tempi As Integer
    Public Str_Operator_C As String() = {"<", "<=", "=", ">", ">=", "~"}
    Public Str_Variable_Operator_C As String() = {"+", "-", "*", "/", "%", "ABS", "MAX", "MIN", "AVG", "="}
    Public ValueType_C As String() = {"数值", "输出", "变量", "配置值"}
    Public ValueType_TW As String() = {"數值", "輸出", "變量", "配置值"}
    Public ValueType_E As String() = {"Value", "Output", "Variable", "Setting"}
    Public ValueType_1_C As String() = {"输出", "变量", "配置值"}
    Public ValueType_1_TW As String() = {"輸出", "變量", "配置值"}
    Public ValueType_1_E As String() = {"Output", "Variable", "Setting"}
End Module

''' <summary>Selection and marker helpers of the ladder editor.</summary>
Module CommonFun
    ''' <summary>Deselects the current condition and the current output.</summary>
    Public Sub SetCurrentNodeNothing()
        If PLC_Condition_Node.CurrentNode IsNot Nothing AndAlso Not PLC_Condition_Node.CurrentNode.IsDisposed Then
            PLC_Condition_Node.CurrentNode.SetNodeColor(Enum_NodeColor.Blank)
        End If
        PLC_Condition_Node.CurrentNode = Nothing
        If PLC_OUT_Node.CurrentOUT IsNot Nothing AndAlso Not PLC_OUT_Node.CurrentOUT.IsDisposed Then
            PLC_OUT_Node.CurrentOUT.SetNodeColor(Enum_NodeColor.Blank)
        End If
        PLC_OUT_Node.CurrentOUT = Nothing
    End Sub

    ''' <summary>Selects the rung p: nothing else stays selected and p is highlighted.</summary>
    Public Sub SetGridBackground(p As Control)
        SetCurrentNodeNothing()
        If p Is Nothing OrElse p.Parent Is Nothing Then Return
        For Each row As Control In p.Parent.Controls
            row.BackColor = If(row Is p, Color.FromArgb(230, 240, 255), Color.Transparent)
        Next
    End Sub

    ''' <summary>Shows the marker at the top (0) or bottom (1) edge of the rung c.</summary>
    Public Sub SetPicLineLocation(c As Control, loc As Integer)
        InsertLocation = loc
        Dim line = Frm_PLC.sharedFrmPLC.PicLine
        Dim pt = line.Parent.PointToClient(c.PointToScreen(New Point(0, If(loc = 0, 0, c.Height))))
        line.SetBounds(pt.X, pt.Y - 1, Frm_PLC.sharedFrmPLC.FLPMain.ClientSize.Width, 3)
        line.Visible = True
        line.BringToFront()
    End Sub

    Public Sub SetFLPMainVerticalScrollBottom(c As Control)
        Try
            Frm_PLC.sharedFrmPLC.FLPMain.ScrollControlIntoView(c)
        Catch
        End Try
    End Sub
End Module
