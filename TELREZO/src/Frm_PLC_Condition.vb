''' <summary>
''' Edits a ladder contact: its condition type, polarity and values. OK writes EditNode and its
''' labels and returns DialogResult.OK; Cancel leaves EditNode as it was.
''' </summary>
Public Class Frm_PLC_Condition
    ''' <summary>
    ''' Set by the caller before the form is shown. Load reads its fields, and OK writes the edits
    ''' back into this same object.
    ''' </summary>
    Public EditNode As PLC_Condition_Node

    Private Sub Frm_PLC_Condition_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = GetLanStr("条件", "Condition", "條件")
        LblType.Text = GetLanStr("类型", "Type", "類型")
        RbOpen.Text = GetLanStr("常开", "Normally open", "常開")
        RbClose.Text = GetLanStr("常闭", "Normally closed", "常閉")
        Btn_OK.Text = GetLanStr("确定", "OK", "確定")
        Btn_Cancel.Text = GetLanStr("取消", "Cancel", "取消")
        ' The item order is the numbering of Enum_NodeConditionType, because Load sets
        ' SelectedIndex from the stored type and OK casts the index back. Inserting an item would
        ' shift every later type.
        CboType.Items.AddRange(If(Language = _Language.英文,
            {"Flag", "Counter", "Timer", "Cycle timer", "Output X", "Computation", "Setting", "Time", "Day of week", "Day of month", "Week in month", "Month", "Year"},
            {"标志", "计数器", "定时器", "周期定时器", "输出", "变量", "配置值", "时间", "星期", "日期", "月中第几周", "月份", "年份"}))
        CboOperator.Items.AddRange(Str_Operator_C)
        UcSubject.InitData()
        For Each v In {Var1, Var2, Var3, Var4}
            v.InitData()
        Next
        Dim n = EditNode
        If n.NodePolarity = Enum_NodePolarity.NormallyClosed Then RbClose.Checked = True
        ' Setting the index runs CboType_SelectedIndexChanged, which refills CboIndex and selects
        ' its first entry. The stored index below must therefore be applied after this line, or it
        ' would be reset to 0.
        CboType.SelectedIndex = n.NodeConditionType
        Select Case n.NodeConditionType
            Case Enum_NodeConditionType.Flag : CboIndex.SelectedIndex = n.Source
            ' Counters are stored from 0 and shown from 1, so Counter 0 appears as 1 and OK
            ' subtracts the 1 again.
            Case Enum_NodeConditionType.Counter : NumIndex.Value = n.Counter + 1
            Case Enum_NodeConditionType.Timer, Enum_NodeConditionType.CycleTimer : CboIndex.SelectedIndex = n.Timer
            Case Enum_NodeConditionType.Variable, Enum_NodeConditionType.Computation, Enum_NodeConditionType.ConfigSet
                ' The subject type is the offset from Variable: Variable gives 0, Computation 1
                ' and ConfigSet 2. The type handler and UcSubject_Leave use the same mapping with
                ' 4.
                UcSubject.VarbType = n.NodeConditionType - Enum_NodeConditionType.Variable
                UcSubject.VarbValue = n.VariableNum
                ' Selecting the operator reruns the type handler, which shows Var2 only for 介于.
                ' Var2 is filled from Value_2 either way.
                CboOperator.SelectedIndex = n.Operator_ID
                SetVar(Var1, n.Value_1_Type, n.Value_1)
                SetVar(Var2, n.Value_2_Type, n.Value_2)
            Case Enum_NodeConditionType.Time
                SetVar(Var1, n.StartTime_Hour_Type, n.StartTime_Hour)
                SetVar(Var2, n.StartTime_Min_Type, n.StartTime_Min)
                SetVar(Var3, n.EndTime_Hour_Type, n.EndTime_Hour)
                SetVar(Var4, n.EndTime_Min_Type, n.EndTime_Min)
            Case Enum_NodeConditionType.DayOfWeek : SetVar(Var1, n.DayOfWeek_Type, n.DayOfWeek)
            Case Enum_NodeConditionType.DayOfMonth
                SetVar(Var1, n.DayOfMonth_L_Type, n.DayOfMonth_L)
                SetVar(Var2, n.DayOfMonth_H_Type, n.DayOfMonth_H)
            Case Enum_NodeConditionType.WeekInMonth : SetVar(Var1, n.WeekInMonth_Type, n.WeekInMonth)
            Case Enum_NodeConditionType.Month : SetVar(Var1, n.Month_Type, n.Month)
            Case Enum_NodeConditionType.Year : SetVar(Var1, n.Year_Type, n.Year)
        End Select
    End Sub

    Private Shared Sub SetVar(v As UC_VarSelect, type As Integer, value As Double)
        v.VarbType = type
        v.VarbValue = value
    End Sub

    ''' <summary>Shows the inputs of the chosen condition type.</summary>
    Private Sub CboType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboType.SelectedIndexChanged
        Dim t = CboType.SelectedIndex
        ' Flag (0), Timer (2) and Cycle timer (3) pick from a list, and Counter (1) uses a number
        ' box. Types 4 to 6 use the subject box with an operator.
        CboIndex.Visible = t = 0 OrElse t = 2 OrElse t = 3
        NumIndex.Visible = t = 1
        UcSubject.Visible = t >= 4 AndAlso t <= 6
        CboOperator.Visible = UcSubject.Visible
        LblIndex.Text = CboType.Text
        ' Each type change clears and refills the list and selects its first entry, so a choice
        ' made for one type does not carry into another.
        CboIndex.Items.Clear()
        Select Case t
            Case 0 : CboIndex.Items.AddRange(getPLC_Flag_Str())
            Case 2 : CboIndex.Items.AddRange(getPLC_Timer_Str())
            Case 3 : CboIndex.Items.AddRange(getPLC_CycTimer_Str())
            Case 4, 5, 6
                ' Keeps the subject's type in step with the condition type; for example, choosing
                ' Computation (5) sets subject type 1.
                If UcSubject.VarbType <> t - 4 Then UcSubject.VarbType = t - 4
                ' The default 等于 is applied only when no operator is chosen, so switching among
                ' types 4 to 6 keeps the operator.
                If CboOperator.SelectedIndex < 0 Then CboOperator.SelectedIndex = Enum_Operator.等于
        End Select
        If CboIndex.Items.Count > 0 Then CboIndex.SelectedIndex = 0
        Dim captions As String()
        Select Case t
            ' The second caption is Nothing unless the operator is 介于, and that hides Var2; with
            ' 等于 only Value 1 is shown.
            Case 4, 5, 6 : captions = {GetLanStr("值1", "Value 1", "值1"), If(CboOperator.SelectedIndex = Enum_Operator.介于, GetLanStr("值2", "Value 2", "值2"), Nothing)}
            Case 7 : captions = {GetLanStr("开始时", "Start hour", "開始時"), GetLanStr("开始分", "Start minute", "開始分"), GetLanStr("结束时", "End hour", "結束時"), GetLanStr("结束分", "End minute", "結束分")}
            Case 9 : captions = {GetLanStr("从", "From", "從"), GetLanStr("到", "To", "到")}
            ' Single-value types use the type's own text as their caption. Types 0 to 3 fall to
            ' Case Else and show no value boxes.
            Case 8, 10, 11, 12 : captions = {CboType.Text}
            Case Else : captions = {}
        End Select
        Dim lbls = {LblV1, LblV2, LblV3, LblV4}
        Dim vars = {Var1, Var2, Var3, Var4}
        For i = 0 To 3
            ' A box is shown only if it has a non-Nothing caption; Day of month (9) shows Var1 and
            ' Var2 and hides Var3 and Var4.
            Dim shown = i < captions.Length AndAlso captions(i) IsNot Nothing
            lbls(i).Visible = shown
            vars(i).Visible = shown
            If shown Then lbls(i).Text = captions(i)
            ' A newly shown box with no type gets 数值, because OK rejects any visible box whose
            ' type is below 0. Hidden boxes keep whatever they held.
            If shown AndAlso vars(i).VarbType < 0 Then vars(i).VarbType = Enum_valueType.数值
        Next
    End Sub

    Private Sub CboOperator_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboOperator.SelectedIndexChanged
        If CboType.SelectedIndex >= 4 AndAlso CboType.SelectedIndex <= 6 Then CboType_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    Private Sub UcSubject_Leave(sender As Object, e As EventArgs) Handles UcSubject.Leave
        ' The subject's own type picks the condition type: output X, computation or setting.
        If UcSubject.Visible AndAlso UcSubject.VarbType >= 0 AndAlso CboType.SelectedIndex <> 4 + UcSubject.VarbType Then
            ' The VarbType test skips a subject with no type, which would otherwise give 4 + (-1)
            ' = 3, the cycle timer. Changing the index here reruns the type handler.
            CboType.SelectedIndex = 4 + UcSubject.VarbType
        End If
    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        Dim t = CboType.SelectedIndex
        ' A visible list with no selection, or a visible subject with no type, shows the message
        ' and returns without setting DialogResult, so the form stays open.
        If (CboIndex.Visible AndAlso CboIndex.SelectedIndex < 0) OrElse (UcSubject.Visible AndAlso UcSubject.VarbType < 0) Then
            MsgBox(GetLangString(enum_LangStr.名称不能为空), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
            Exit Sub
        End If
        For Each v In {Var1, Var2, Var3, Var4}
            ' Hidden boxes are skipped, so stale values in them never block saving. A visible box
            ' with a negative value is refused, as is one with no type.
            If v.Visible AndAlso (v.VarbType < 0 OrElse v.VarbValue < 0) Then
                MsgBox(GetLangString(enum_LangStr.时间不能为空), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
                Exit Sub
            End If
        Next
        Dim n = EditNode
        ' Only the fields of the chosen type are written below; the fields of other types keep
        ' what the node held before.
        n.NodeConditionType = CType(t, Enum_NodeConditionType)
        n.NodePolarity = If(RbClose.Checked, Enum_NodePolarity.NormallyClosed, Enum_NodePolarity.NormallyOpen)
        Select Case t
            Case Enum_NodeConditionType.Flag
                n.Source = CboIndex.SelectedIndex
            Case Enum_NodeConditionType.Counter
                n.Counter = NumIndex.Value - 1
            Case Enum_NodeConditionType.Timer, Enum_NodeConditionType.CycleTimer
                n.Timer = CboIndex.SelectedIndex
            Case Enum_NodeConditionType.Variable, Enum_NodeConditionType.Computation, Enum_NodeConditionType.ConfigSet
                n.VariableNum = UcSubject.VarbValue
                n.Operator_ID = CboOperator.SelectedIndex
                n.Value_1_Type = Var1.VarbType
                n.Value_1 = Var1.VarbValue
                ' When Var2 is hidden, which is for any operator but 介于, the second value and its
                ' type are saved as 0.
                n.Value_2_Type = If(Var2.Visible, Var2.VarbType, 0)
                n.Value_2 = If(Var2.Visible, Var2.VarbValue, 0)
            Case Enum_NodeConditionType.Time
                n.StartTime_Hour_Type = Var1.VarbType : n.StartTime_Hour = Var1.VarbValue
                n.StartTime_Min_Type = Var2.VarbType : n.StartTime_Min = Var2.VarbValue
                n.EndTime_Hour_Type = Var3.VarbType : n.EndTime_Hour = Var3.VarbValue
                n.EndTime_Min_Type = Var4.VarbType : n.EndTime_Min = Var4.VarbValue
            Case Enum_NodeConditionType.DayOfWeek
                n.DayOfWeek_Type = Var1.VarbType : n.DayOfWeek = Var1.VarbValue
            Case Enum_NodeConditionType.DayOfMonth
                n.DayOfMonth_L_Type = Var1.VarbType : n.DayOfMonth_L = Var1.VarbValue
                n.DayOfMonth_H_Type = Var2.VarbType : n.DayOfMonth_H = Var2.VarbValue
            Case Enum_NodeConditionType.WeekInMonth
                n.WeekInMonth_Type = Var1.VarbType : n.WeekInMonth = Var1.VarbValue
            Case Enum_NodeConditionType.Month
                n.Month_Type = Var1.VarbType : n.Month = Var1.VarbValue
            Case Enum_NodeConditionType.Year
                n.Year_Type = Var1.VarbType : n.Year = Var1.VarbValue
        End Select
        ' The labels come from the stored form of the contact, so they read as after a reload.
        n.LblBottom.Text = ""
        ' The edited contact is converted into stored nodes in a fresh list, and RestoreNode
        ' applies the first of them back to n.
        Dim stored As New List(Of _PlcNode)
        PLC_Condition_Node.LaddertoI(n, stored)
        RestoreNode(n, stored(0))
        ' The name is copied from the top label only after RestoreNode has rebuilt it, so the name
        ' matches the caption shown.
        n.NodeName = n.LblTop.Text
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
