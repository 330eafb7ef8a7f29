' Adds a new configuration item to a UC_ConfigGroup, or edits an existing one. On load the form
' fills its combo boxes and, when editFlag is True, copies editConfig into the controls. The OK
' handler checks the name and the output address against every item in every group of the owning
' Frm_Configs, using GetDic and PDOutAdress. It then either builds a new item with the next free
' id and passes it to uccg.AddConfig, or writes the edited values back into editConfig. The caller
' must set uccg, and for editing also editFlag and editConfig, before the form loads.
Imports System.Text.RegularExpressions
Imports Sunny.UI
Public Class Frm_AddConfigItem
    ''' <summary>
    ''' The group that receives new items; its FindForm must be a Frm_Configs, or the CType casts in
    ''' GetDic and PDOutAdress throw.
    ''' </summary>
    Public uccg As UC_ConfigGroup
    Public editFlag As Boolean = False '修改状态标志
    ''' <summary>
    ''' Even in add mode its options field is used: the string-list button writes into it and the
    ''' new item copies it.
    ''' </summary>
    Friend editConfig As Mod_Structs._Computation

    Private Sub Frm_AddRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '语言
        Linguister()

        '输出类型
        UiComboBox1.Items.AddRange(Mod_ParaSet.OutputTypesStr)
        UICboAddItems(UiComboBox3, ConfigLevelStr_C, ConfigLevelStr_TW, ConfigLevelStr_E)

        '单位
        UiComboBox2.Items.AddRange(Mod_ParaSet.CommUnit)

        If editFlag = False Then   '增加
            Me.Text = GetLangString(enum_LangStr.增加)
            UiComboBox1.SelectedIndex = 0
            UiComboBox3.SelectedIndex = 0
        Else        '修改
            Me.Text = GetLangString(enum_LangStr.修改)
            UiTextBox1.Text = editConfig.title
            UiTextBox2.Text = editConfig.value
            UiComboBox2.Text = editConfig.unit
            ' Access level and output type are stored as combo indexes, so the order of the
            ' strings added above must match the stored values.
            UiComboBox3.SelectedIndex = editConfig.access
            UiIntegerUpDown4.Value = editConfig.outAddress
            UiComboBox1.SelectedIndex = editConfig.outType
            UiTextBox4.Text = editConfig.outRatio
            UiTextBox6.Text = editConfig.outOffset
        End If

    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Me.Close()
    End Sub

    Private Sub UiTextBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles UiTextBox2.KeyPress
        Dim tempStr As String
        '判断数字和点
        tempStr = sender.Text.Remove(sender.SelectionStart, sender.SelectionLength)

        ' Digits and Backspace pass straight through; only the dot needs position checks.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Back) Then
            If e.KeyChar = "." Then
                If tempStr = "" Then  '第一位输入的不能是点
                    e.Handled = True
                Else
                    If tempStr.Contains(".") Then
                        e.Handled = True
                    ElseIf Strings.Left(tempStr, 1) = "-" And sender.SelectionStart = 1 Then '第一位是符号时，第二位不能是点
                        e.Handled = True
                    ElseIf sender.SelectionStart = 0 Then  '符号后才能输入点
                        e.Handled = True
                    Else
                        e.Handled = False
                    End If
                End If
            Else
                e.Handled = False
            End If
        Else   ' 输入非数字键
            ' A minus is accepted only into empty text, or at the start when the text has no minus
            ' yet.
            If e.KeyChar = "-" Then  '输入符号
                If tempStr = "" Then '第一位可以输入符号
                    e.Handled = False
                ElseIf sender.SelectionStart = 0 And Strings.Left(tempStr, 1) <> "-" Then  '光标定在第一位
                    e.Handled = False
                Else  '其它情况不能输入符号
                    e.Handled = True
                End If
            Else   '其它按键 
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        If Trim(UiTextBox1.Text) = "" Then
            MsgBox(GetLangString(enum_LangStr.名称不能为空), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
            UiTextBox1.Focus()
            Exit Sub
        End If

        ' Maps id to title across all groups; dic.Add throws if two items share an id.
        Dim dic As Dictionary(Of Integer, String)
        dic = Me.GetDic

        If editFlag = False Then
            For Each id In dic.Keys
                If Trim(UiTextBox1.Text) = dic.Item(id) Then
                    MsgBox(GetLangString(enum_LangStr.名称已使用), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
                    UiTextBox1.Focus()
                    Exit Sub
                End If
            Next

            ' No id is passed, so every existing item's address is compared.
            If PDOutAdress(UiIntegerUpDown4.Value) Then
                MsgBox(GetLangString(enum_LangStr.输出地址不能重复), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
                Exit Sub
            End If

            Dim PDOutput As New Mod_Structs._Computation
            ' Next id is the largest existing id plus one; ids 3 and 7 give 8, and an empty form
            ' gives 1.
            PDOutput.id = GetMaxConfigSetId(dic) + 1
            PDOutput.title = Trim(UiTextBox1.Text)
            ' Val reads the leading number, so an empty box yields 0.
            PDOutput.value = Val(UiTextBox2.Text)
            PDOutput.options = editConfig.options
            PDOutput.unit = UiComboBox2.Text
            PDOutput.access = UiComboBox3.SelectedIndex
            PDOutput.outAddress = UiIntegerUpDown4.Value
            PDOutput.outType = UiComboBox1.SelectedIndex
            PDOutput.outRatio = Val(UiTextBox4.Text)
            PDOutput.outOffset = Val(UiTextBox6.Text)
            PDOutput.groupName = Trim(uccg.UiTextBox1.Text)
            uccg.AddConfig(PDOutput)
        Else
            For Each id In dic.Keys
                ' The item's own id is skipped, so saving it under its unchanged name passes.
                If Trim(UiTextBox1.Text) = dic.Item(id) And id <> editConfig.id Then
                    MsgBox(GetLangString(enum_LangStr.名称已使用), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
                    UiTextBox1.Focus()
                    Exit Sub
                End If
            Next

            If PDOutAdress(UiIntegerUpDown4.Value, editConfig.id) Then
                MsgBox(GetLangString(enum_LangStr.输出地址不能重复), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
                Exit Sub
            End If

            '修改
            editConfig.title = Trim(UiTextBox1.Text)
            editConfig.value = Val(UiTextBox2.Text)
            editConfig.unit = UiComboBox2.Text
            editConfig.access = UiComboBox3.SelectedIndex
            editConfig.outAddress = UiIntegerUpDown4.Value
            editConfig.outType = UiComboBox1.SelectedIndex
            editConfig.outRatio = Val(UiTextBox4.Text)
            editConfig.outOffset = Val(UiTextBox6.Text)
        End If

        ' Reached only after all checks pass; each failed check exits with the form still open.
        Me.Close()
    End Sub

    Function GetDic() As Dictionary(Of Integer, String)
        Dim dic As New Dictionary(Of Integer, String)

        For Each uc In CType(uccg.FindForm, Frm_Configs).GetUC_ConfigGroups
            For Each item In uc.GetConfigs
                dic.Add(item.id, item.title)
            Next
        Next

        Return dic
    End Function

    ''' <summary>
    ''' 判断地址是否已使用
    ''' </summary>
    ''' <param name="modbusAddress"></param>
    ''' <returns></returns>
    Function PDOutAdress(modbusAddress As Integer, Optional id As Integer = -1) As Boolean

        ' An address of -1 counts as unassigned and never conflicts.
        If modbusAddress = -1 Then Return False

        For Each uc In CType(uccg.FindForm, Frm_Configs).GetUC_ConfigGroups
            For Each item In uc.GetConfigs
                ' When an id is given, that item is skipped, so an edited item does not clash with
                ' its own address.
                If id <> -1 And item.id = id Then Continue For

                If modbusAddress = item.outAddress Then
                    Return True
                End If
            Next
        Next

        Return False
    End Function

    ''' <summary>
    ''' 获取字典中最大ID
    ''' </summary>
    ''' <param name="dic"></param>
    ''' <returns></returns>
    Function GetMaxConfigSetId(dic As Dictionary(Of Integer, String)) As Integer
        ' Starts at 0, so the result is never negative and negative ids never raise it.
        Dim maxId As Integer

        For Each id In dic.Keys
            If id > maxId Then
                maxId = id
            End If
        Next

        Return maxId
    End Function

    Private Sub UiTextBox2_LostFocus(sender As Object, e As EventArgs) Handles UiTextBox2.LostFocus
        ' Drops a trailing dot left by the key filter, so "12." becomes "12" before the pattern
        ' check.
        If Strings.Right(sender.Text, 1) = "." Then
            sender.Text = Strings.Left(sender.Text, sender.Text.Length - 1)
        End If

        ' Accepts an optional minus, at least one digit, then an optional dot followed by digits.
        Dim re As New Regex("^(-?\d+)(\.\d+)?$")

        ' Text that is still not a plain integer or decimal, such as "-" or empty text, is reset
        ' to 0. This also catches pasted text, which the key filter does not see.
        If re.IsMatch(sender.Text) = False Then  '小数或整数正则表达式
            sender.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Sets the caption and labels for the selected language; Load sets Me.Text again afterward to
    ''' the add or edit caption.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.简体中文 Then
            Me.Text = "增加设置量"
            UiLabel2.Text = "名称"
            UiLabel3.Text = "默认值"
            UiSymbolButton1.Text = "字串列表"
            UiLabel7.Text = "单位"
            UiLabel4.Text = "权限"
            UiLabel11.Text = "输出地址"
            UiLabel1.Text = "输出类型"
            UiLabel14.Text = "输出倍率"
            UiLabel15.Text = "输出偏移量"
            UiSymbolButton3.Text = "确定"
            UiSymbolButton4.Text = "取消"
        ElseIf Language = _Language.繁体中文 Then
            Me.Text = "增加設置量"
            UiLabel2.Text = "名稱"
            UiLabel3.Text = "默認值"
            UiLabel4.Text = "權限"
            UiLabel11.Text = "輸出地址"
            UiLabel1.Text = "輸出類型"
            UiLabel14.Text = "輸出倍率"
            UiLabel15.Text = "輸出偏移量"
            UiSymbolButton3.Text = "確定"
            UiSymbolButton4.Text = "取消"
        Else
            Me.Text = "Add"
            UiLabel2.Text = "Name"
            UiLabel3.Text = "Default"
            UiSymbolButton1.Text = "String"
            UiLabel7.Text = "Unit"
            UiLabel4.Text = "Limit"
            UiLabel11.Text = "Output Address"
            UiLabel1.Text = "Output Type"
            UiLabel14.Text = "Rate"
            UiLabel15.Text = "Offset"
            UiSymbolButton3.Text = "OK"
            UiSymbolButton4.Text = "Cancel"
        End If

    End Sub

    Private Sub UiSymbolButton1_Click(sender As Object, e As EventArgs) Handles UiSymbolButton1.Click
        ' Hands the current options to the default Frm_EditVarStr instance and reads them back
        ' after the dialog closes, whatever button closed it.
        Frm_EditVarStr.options = editConfig.options
        Frm_EditVarStr.ShowDialog()
        editConfig.options = Frm_EditVarStr.options
        Frm_EditVarStr.Close()
    End Sub
End Class
