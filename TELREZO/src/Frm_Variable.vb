' Edits one PLC variable block in a dialog. On load it localizes captions, initializes the three
' selector controls and fills the operator list. If PLC_Variable.CurrentVar is set, it then copies
' that variable's three parameters and its operator into the controls. OK writes the selections
' back, rebuilds Label2 as a readable expression and closes, while Cancel only closes without
' writing anything.
Imports System.Resources
Imports TELREZO.Mod_Language

Public Class Frm_Variable
    ''' <summary>
    ''' Set from PLC_Variable.CurrentVar on load and written back by Btn_OK_Click.
    ''' </summary>
    Dim CurrentVar As PLC_Variable '传入的变量
    Dim IsLoad As Boolean = False '是否加载
    Private Const charSet As String = "0123456789" '随机生成的数字集合
    Private Sub Frm_Variable_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '加载语言
        Linguister()
        UC_VarConstConfigSel1.InitData()
        UC_VarSelect1.InitData()
        UC_VarSelect2.InitData()
        ' Items keep the order of Str_Variable_Operator_C, so a SelectedIndex is stored directly
        ' as VarOperate and compared with Variable_Operator values.
        ComboBox1.Items.AddRange(Str_Variable_Operator_C) '添加运算符
        '显示当前数据
        CurrentVar = PLC_Variable.CurrentVar
        If Not CurrentVar Is Nothing Then
            '窗口刷新
            UC_VarConstConfigSel1.VarbType = CurrentVar.parameters(0).type
            ' Only parameter 0 goes through CInt; the other two values are passed through as
            ' stored.
            UC_VarConstConfigSel1.VarbValue = CInt(CurrentVar.parameters(0).value)
            UC_VarSelect1.VarbType = CurrentVar.parameters(1).type
            UC_VarSelect1.VarbValue = CurrentVar.parameters(1).value
            UC_VarSelect2.VarbType = CurrentVar.parameters(2).type
            UC_VarSelect2.VarbValue = CurrentVar.parameters(2).value
            ' Assigning SelectedIndex raises ComboBox1_SelectedIndexChanged, so the second
            ' operand's visibility matches the loaded operator.
            ComboBox1.SelectedIndex = CurrentVar.VarOperate
        End If

        IsLoad = True
    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        '赋值
        CurrentVar.parameters(0).type = UC_VarConstConfigSel1.VarbType
        CurrentVar.parameters(0).value = UC_VarConstConfigSel1.VarbValue
        CurrentVar.parameters(1).type = UC_VarSelect1.VarbType
        CurrentVar.parameters(1).value = UC_VarSelect1.VarbValue
        CurrentVar.parameters(2).type = UC_VarSelect2.VarbType
        CurrentVar.parameters(2).value = UC_VarSelect2.VarbValue
        ' Stored as a byte, which the load step assigns back to SelectedIndex.
        CurrentVar.VarOperate = CByte(ComboBox1.SelectedIndex)
        ' With names X, Y and Z this gives "X = op(Y,Z)" for max, min and average, "X = op(Y)" for
        ' absolute value, "X = Y" for assignment, and otherwise "X = Y op Z", where op is the
        ' combo text.
        Select Case CurrentVar.VarOperate
            Case Variable_Operator.最大, Variable_Operator.最小, Variable_Operator.平均值
                CurrentVar.Label2.Text = UC_VarConstConfigSel1.VarbName & " = " & ComboBox1.Text & "(" & UC_VarSelect1.VarbName & "," & UC_VarSelect2.VarbName & ")"
            Case Variable_Operator.绝对值
                CurrentVar.Label2.Text = UC_VarConstConfigSel1.VarbName & " = " & ComboBox1.Text & "(" & UC_VarSelect1.VarbName & ")"
            Case Variable_Operator.赋值
                CurrentVar.Label2.Text = UC_VarConstConfigSel1.VarbName & " = " & UC_VarSelect1.VarbName
            Case Else
                CurrentVar.Label2.Text = UC_VarConstConfigSel1.VarbName & " = " & UC_VarSelect1.VarbName & " " & ComboBox1.Text & " " & UC_VarSelect2.VarbName
        End Select
        Me.Close()
    End Sub

    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Captions follow the global Language setting, and any language not listed falls back to
    ''' English.
    ''' </summary>
    Private Sub Linguister()
        Select Case Language
            Case _Language.简体中文
                Me.Text = "变量"
                Label4.Text = "运算符"
                Btn_OK.Text = "确定"
                Btn_Cancel.Text = "取消"
            Case _Language.繁体中文
                Me.Text = "變量"
                Label4.Text = "運算符"
                Btn_OK.Text = "確定"
                Btn_Cancel.Text = "取消"
            Case Else
                Me.Text = "Variable"
                Label4.Text = "Operator"
                Btn_OK.Text = "OK"
                Btn_Cancel.Text = "Cancel"
        End Select
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Select Case ComboBox1.SelectedIndex
            ' Indices 5 and 9 hide the second operand and its label, while every other index,
            ' including -1, shows them.
            Case 5, 9
                Label5.Visible = False
                UC_VarSelect2.Visible = False
            Case Else
                Label5.Visible = True
                UC_VarSelect2.Visible = True
        End Select
    End Sub
End Class
