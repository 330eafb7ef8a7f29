''' <summary>
''' Edits a ladder output: its kind, action and values. OK writes EditNode and returns
''' DialogResult.OK; Cancel leaves EditNode as it was.
''' </summary>
Public Class Frm_PLC_OUT
    Public EditNode As PLC_OUT_Node
    ''' <summary>Working copy of the parameters, handed to Frm_OUT_EditData.</summary>
    Private scratch As New PLC_OUT_Node

    Private Sub Frm_PLC_OUT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = GetLanStr("输出", "Output", "輸出")
        LblType.Text = GetLanStr("类型", "Type", "類型")
        LblAction.Text = GetLanStr("动作", "Action", "動作")
        LblP1.Text = GetLanStr("参数1", "Parameter 1", "參數1")
        LblP2.Text = GetLanStr("参数2", "Parameter 2", "參數2")
        Btn_Data.Text = GetLanStr("更多参数", "More parameters", "更多參數")
        Btn_OK.Text = GetLanStr("确定", "OK", "確定")
        Btn_Cancel.Text = GetLanStr("取消", "Cancel", "取消")
        ' The item order is the numbering of Enum_OutBigType, which is cast from the index in the
        ' handler and on OK. The test t >= Modbus also relies on Modbus, Convert and UI bind
        ' coming last.
        CboType.Items.AddRange(If(Language = _Language.英文,
            {"Flag", "Counter", "Timer", "Cycle timer", "Function", "Modbus", "Convert", "UI bind"},
            {"标志", "计数器", "定时器", "周期定时器", "函数", "Modbus", "转换", "UI绑定"}))
        Var1.InitData()
        Var2.InitData()
        ' Parameters that are Nothing become a two-element array, and shorter arrays are grown to
        ' two, so entries 0 and 1 exist for Var1 and Var2. A one-element array gains a second
        ' entry with type 0 and value 0.
        Dim p = If(EditNode.Parameters, New _PlcParameter(1) {})
        If p.Length < 2 Then ReDim Preserve p(1)
        ' Clone gives scratch its own array, and _PlcParameter holds only numbers. Edits made in
        ' this form or in Frm_OUT_EditData therefore leave EditNode.Parameters untouched until OK.
        scratch.Parameters = CType(p.Clone(), _PlcParameter())
        ' Setting the index runs the type handler, which refills the lists and selects their first
        ' entries, so the stored values below must come after it.
        CboType.SelectedIndex = EditNode.OUTBigType
        Select Case EditNode.OUTBigType
            Case Enum_OutBigType.Flag : CboValue.SelectedIndex = EditNode.FlagValue
            ' Counter and function numbers are stored from 0 and shown from 1; FunValue 3 shows as
            ' 4, the Functions maximum.
            Case Enum_OutBigType.Counter : NumValue.Value = EditNode.CounterValue + 1
            Case Enum_OutBigType.Timer, Enum_OutBigType.CycleTimer : CboValue.SelectedIndex = EditNode.TimerValue
            Case Enum_OutBigType.Functions : NumValue.Value = EditNode.FunValue + 1
        End Select
        ' Where the action is kept depends on the kind: FunCode for Modbus, OperaterID for Convert
        ' and OUTSmallType for the rest.
        Dim action = If(EditNode.OUTBigType = Enum_OutBigType.Modbus, EditNode.FunCode,
                     If(EditNode.OUTBigType = Enum_OutBigType.Convert, EditNode.OperaterID, EditNode.OUTSmallType))
        ' An action beyond the list is left unselected. Timer, Cycle timer, Functions and UI bind
        ' have no actions at all.
        If action < CboAction.Items.Count Then CboAction.SelectedIndex = action
        Var1.VarbType = scratch.Parameters(0).type : Var1.VarbValue = scratch.Parameters(0).value
        Var2.VarbType = scratch.Parameters(1).type : Var2.VarbValue = scratch.Parameters(1).value
    End Sub

    Private Sub CboType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboType.SelectedIndexChanged
        Dim t = CType(CboType.SelectedIndex, Enum_OutBigType)
        CboAction.Items.Clear()
        CboValue.Items.Clear()
        Select Case t
            Case Enum_OutBigType.Flag
                CboAction.Items.AddRange(If(Language = _Language.英文, {"Set", "Reset", "Toggle", "Pulse"}, {"置位", "复位", "翻转", "脉冲"}))
                CboValue.Items.AddRange(getPLC_Flag_Str())
            Case Enum_OutBigType.Counter
                CboAction.Items.AddRange(If(Language = _Language.英文, {"Increment", "Decrement", "Reset"}, {"加计数", "减计数", "复位"}))
            Case Enum_OutBigType.Timer : CboValue.Items.AddRange(getPLC_Timer_Str())
            Case Enum_OutBigType.CycleTimer : CboValue.Items.AddRange(getPLC_CycTimer_Str())
            Case Enum_OutBigType.Modbus
                CboAction.Items.AddRange({"0", "1", "2"})
            Case Enum_OutBigType.Convert
                CboAction.Items.AddRange({"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        End Select
        If CboAction.Items.Count > 0 Then CboAction.SelectedIndex = 0
        If CboValue.Items.Count > 0 Then CboValue.SelectedIndex = 0
        ' Visibility follows the lists. Timer shows only its value list, Counter shows its actions
        ' and the number box, and Functions shows only the number box.
        CboAction.Visible = CboAction.Items.Count > 0
        LblAction.Visible = CboAction.Visible
        CboValue.Visible = CboValue.Items.Count > 0
        NumValue.Visible = t = Enum_OutBigType.Counter OrElse t = Enum_OutBigType.Functions
        NumValue.Maximum = If(t = Enum_OutBigType.Functions, 4, 100)
        LblValue.Visible = CboValue.Visible OrElse NumValue.Visible
        LblValue.Text = CboType.Text
        Dim withParams = t >= Enum_OutBigType.Modbus
        For Each c As Control In {LblP1, LblP2, Var1, Var2, Btn_Data}
            c.Visible = withParams
        Next
        If withParams AndAlso Var1.VarbType < 0 Then Var1.VarbType = Enum_valueType.数值
        If withParams AndAlso Var2.VarbType < 0 Then Var2.VarbType = Enum_valueType.数值
    End Sub

    Private Sub Btn_Data_Click(sender As Object, e As EventArgs) Handles Btn_Data.Click
        ' The data dialog edits scratch itself, so its changes reach EditNode only through OK.
        Frm_OUT_EditData.EditNode = scratch
        Frm_OUT_EditData.ShowDialog()
        Frm_OUT_EditData.Close()
    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        Dim n = EditNode
        Dim t = CType(CboType.SelectedIndex, Enum_OutBigType)
        n.OUTBigType = t
        ' Flag, Counter and Modbus store the chosen action and other kinds store 0; Convert
        ' overwrites the value in its own case. For example, Counter with Decrement stores 1.
        n.OUTSmallType = If(t <= Enum_OutBigType.Counter, CboAction.SelectedIndex, If(t = Enum_OutBigType.Modbus, CboAction.SelectedIndex, 0))
        Select Case t
            Case Enum_OutBigType.Flag : n.FlagValue = CboValue.SelectedIndex
            Case Enum_OutBigType.Counter : n.CounterValue = NumValue.Value - 1
            Case Enum_OutBigType.Timer, Enum_OutBigType.CycleTimer : n.TimerValue = CboValue.SelectedIndex
            Case Enum_OutBigType.Functions : n.FunValue = NumValue.Value - 1
            Case Else
                ' Entries 0 and 1 are taken from Var1 and Var2 here, so these boxes override
                ' whatever the data dialog set for the first two parameters. Only kinds reaching
                ' Case Else write Parameters.
                scratch.Parameters(0).type = Var1.VarbType : scratch.Parameters(0).value = Var1.VarbValue
                scratch.Parameters(1).type = Var2.VarbType : scratch.Parameters(1).value = Var2.VarbValue
                ' After OK, n holds the scratch array itself, not a copy of it.
                n.Parameters = scratch.Parameters
                If t = Enum_OutBigType.Modbus Then n.FunCode = CboAction.SelectedIndex
                ' Both statements after Then belong to the single-line If, so OperaterID and
                ' OUTSmallType change only for Convert.
                If t = Enum_OutBigType.Convert Then n.OperaterID = CboAction.SelectedIndex : n.OUTSmallType = CboAction.SelectedIndex
        End Select
        n.LblTop.Text = GetOutLabel(n)
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>The caption of an output: the flag, counter or timer it drives, or its kind.</summary>
    Public Shared Function GetOutLabel(n As PLC_OUT_Node) As String
        Select Case n.OUTBigType
            Case Enum_OutBigType.Flag : Return getPLC_Flag_Name(n.FlagValue)
            ' + binds tighter than &, so CounterValue 4 gives "Counter# 5" in English.
            Case Enum_OutBigType.Counter : Return GetLanStr("计数器", "Counter# ", "計數器") & n.CounterValue + 1
            Case Enum_OutBigType.Timer : Return getPLC_Timer_Name(n.TimerValue)
            Case Enum_OutBigType.CycleTimer : Return getPLC_CycTimer_Name(n.TimerValue)
            Case Enum_OutBigType.Functions : Return GetLanStr("函数", "Function ", "函數") & n.FunValue + 1
            Case Enum_OutBigType.Modbus : Return "Modbus"
            Case Enum_OutBigType.Convert : Return GetLanStr("转换", "Convert", "轉換")
            Case Else : Return "UI"
        End Select
    End Function

    ''' <summary>Rebuilds an output from its stored node (logicType 8).</summary>
    Friend Shared Function RestoreOut(pn As _PlcNode) As PLC_OUT_Node
        Dim o As New PLC_OUT_Node
        o.OUTBigType = CType(pn.action0, Enum_OutBigType)
        ' The first parameter's value, converted with CInt, is the flag, counter, timer or
        ' function number. With no parameters it is 0.
        Dim v = If(pn.parameters IsNot Nothing AndAlso pn.parameters.Length > 0, CInt(pn.parameters(0).value), 0)
        Select Case o.OUTBigType
            Case Enum_OutBigType.Flag : o.OUTSmallType = pn.action1 : o.FlagValue = v
            Case Enum_OutBigType.Counter : o.OUTSmallType = pn.action1 : o.CounterValue = v
            Case Enum_OutBigType.Timer, Enum_OutBigType.CycleTimer : o.TimerValue = v
            Case Enum_OutBigType.Functions : o.FunValue = v
            ' For Modbus and Convert, action1 is both the code and OUTSmallType, and the stored
            ' array is taken without padding; Load pads its own copy to two entries.
            Case Enum_OutBigType.Modbus : o.FunCode = pn.action1 : o.OUTSmallType = pn.action1 : o.Parameters = pn.parameters
            Case Enum_OutBigType.Convert : o.OperaterID = pn.action1 : o.OUTSmallType = pn.action1 : o.Parameters = pn.parameters
            Case Else : o.Parameters = pn.parameters
        End Select
        ' The caption is built only after the fields above are set, because GetOutLabel reads
        ' them.
        o.LblTop.Text = GetOutLabel(o)
        Return o
    End Function
End Class
