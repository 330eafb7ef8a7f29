' Dialog that creates a new _Computation variable, or edits one already attached to a grid row,
' and copies its fields into that row's cells. The caller sets uidg, editFlag and, when editing,
' editRow before the form loads, because Load reads them to choose between default values and the
' values held in editRow.Tag. OK checks the name and the output address against every other row of
' uidg. It then either appends a row with a fresh id or rewrites the edited object and its cells 1
' to 26, while Cancel only closes. Key and focus handlers keep the numeric and hex text boxes
' parseable, and the protocol combobox swaps which of the overlaid controls are shown.
Imports Sunny.UI
Imports System.Text.RegularExpressions

Public Class Frm_AddVariable

    ''' <summary>
    ''' Grid that receives new rows and is scanned for duplicate names, clashing output addresses
    ''' and the largest id. It must be set before the form is shown.
    ''' </summary>
    Public uidg As Sunny.UI.UIDataGridView
    ''' <summary>
    ''' False makes Load fill defaults and makes OK append a row. True makes Load read editRow.Tag
    ''' and makes OK overwrite that row.
    ''' </summary>
    Public editFlag As Boolean = False
    ''' <summary>
    ''' Row being edited. It is used only when editFlag is True, and its Tag must hold a
    ''' _Computation.
    ''' </summary>
    Public editRow As DataGridViewRow
    ''' <summary>
    '''  0 非字串  n=1 表示有一个字串列表 n=2 表示有两个字串列表
    ''' </summary>
    ''' <remarks></remarks>
    Friend options() As _options
    ''' <summary>
    ''' The object taken from editRow.Tag. OK modifies it in place, so Cancel leaves it exactly as
    ''' it was.
    ''' </summary>
    Private EditVarb As _Computation

    'id,名称，设备号，单元，功能码，输入类型，起始位，位数，输入比例，输入偏移，地址，输出类型报警标记，标志位（0标记位 1 字串状态 2 字串数字）
    Dim initName As String
    Private Sub Frm_AddRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '语言化函数
        Linguister()

        ' The item lists must be filled before the SelectedIndex assignments below, since an index
        ' beyond the item count would throw.
        UiComboBox2.Items.AddRange(Mod_ParaSet.InputTypesStr)   'modebus word 输入类
        UiComboBox1.Items.AddRange(Mod_ParaSet.OutputTypesStr)  'modbus word输出类型
        UiComboBox3.Items.AddRange(Mod_ParaSet.FunctionCode_Str)
        UiComboBox4.Items.AddRange(Mod_ParaSet.CommUnit)
        UICboAddItems(UiComboBox6, Mod_ParaSet.SaveCycle_C, Mod_ParaSet.SaveCycle_TW, Mod_ParaSet.SaveCycle_E)
        UiComboBox5.Items.AddRange(Mod_ParaSet.protoTypeStr)
        '前置
        Me.UiLabel20.Left = Me.UiLabel3.Left
        Me.UiLabel20.Top = Me.UiLabel3.Top
        Me.UiTextBox9.Left = Me.UiComboBox3.Left
        Me.UiTextBox9.Top = Me.UiComboBox3.Top

        Me.UiLabel22.Left = Me.UiLabel4.Left
        Me.UiLabel22.Top = Me.UiLabel4.Top

        ' Add mode gives ratio 1, default value 0 and offset 0, so a new variable passes input
        ' through unchanged until edited.
        If editFlag = False Then
            Me.Text = GetLangString(enum_LangStr.增加)
            UiComboBox3.SelectedIndex = 0
            UiTextBox2.Text = 1
            UiTextBox4.Text = 0
            UiTextBox5.Text = 0
            UiComboBox2.SelectedIndex = 6
            UiComboBox1.SelectedIndex = 0
            UiComboBox5.SelectedIndex = 1   '初始化为modbus协议
            UiComboBox6.SelectedIndex = 0   '初始化为5秒存盘


        Else
            Me.Text = GetLangString(enum_LangStr.修改)
            ' Each stored index (funcCode, inType, outType, protocolType, storeCycle) must lie
            ' within its combobox's item count, or the assignment below throws.
            EditVarb = CType(editRow.Tag, _Computation)
            With EditVarb
                UiTextBox1.Text = .title
                UiTextBox4.Text = .value
                ' The existing string list is kept in the form field, so the list dialog opens on
                ' it and OK writes it back unless it was replaced.
                options = .options
                UiComboBox4.Text = .unit

                UiComboBox3.SelectedIndex = .funcCode
                UiIntegerUpDown1.Value = .inAddress
                UiComboBox2.SelectedIndex = .inType
                UiIntegerUpDown2.Value = .inStartBit
                UiIntegerUpDown3.Value = .inBitLength
                UiTextBox2.Text = .inRatio
                UiTextBox5.Text = .inOffset
                UiIntegerUpDown4.Value = .outAddress

                UiComboBox1.SelectedIndex = .outType
                UiIntegerUpDown5.Value = .outStartBit
                UiIntegerUpDown6.Value = .outBitLength
                UiTextBox3.Text = .outRatio
                UiTextBox6.Text = .outOffset
                ' label may be Nothing or shorter than two entries; only the entries present are
                ' shown and the other text boxes stay empty.
                If IsNothing(.label) = False Then
                    If .label.Count > 0 Then
                        UiTextBox7.Text = .label(0)
                        If .label.Count > 1 Then
                            UiTextBox8.Text = .label(1)
                        End If
                    End If
                End If
                UiCheckBox1.Checked = .connectFlag
                UiCheckBox2.Checked = .warningFlag
                UiComboBox5.SelectedIndex = .protocolType

                Try
                    ' Shows frameId as eight upper-case hex digits, left-padded with zeros: 419
                    ' becomes "000001A3". If the conversion throws, the box is left empty.
                    UiTextBox9.Text = Strings.Right("00000000" & Hex(.frameId), 8)
                Catch ex As Exception
                    UiTextBox9.Text = ""
                End Try

                UiComboBox6.SelectedIndex = .storeCycle
                UiCheckBox3.Checked = .storeReset

            End With


        End If
        ' Captured after the edit fields are filled, so in edit mode it holds the stored title and
        ' in add mode the empty starting text.
        initName = UiTextBox1.Text
    End Sub

    ''' <summary>
    ''' 取消
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        ' Closing without saving writes nothing to the grid or to EditVarb.
        Me.Close()
    End Sub

    ''' <summary>
    ''' 确定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        ' Index of the row that AddRow returns, used to attach the object and adjust column 4.
        Dim newNode As Integer
        ' Whitespace-only names are refused just like empty ones, and focus returns to the name
        ' box.
        If Trim(UiTextBox1.Text) = "" Then
            MsgBox(GetLangString(enum_LangStr.名称不能为空), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
            UiTextBox1.Focus()
            Exit Sub
        End If
        If editFlag = False Then

            ' A new variable is compared against every row, because no row is excluded in add
            ' mode.
            If PDVarNameSame(Trim(UiTextBox1.Text)) Then
                MsgBox(GetLangString(enum_LangStr.名称已使用), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
                UiTextBox1.Focus()
                Exit Sub
            End If
            If PDVarOutAddress(UiIntegerUpDown4.Value, UiComboBox1.SelectedIndex) Then
                MsgBox(GetLangString(enum_LangStr.输出地址不能重复), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
                Exit Sub
            End If
            Dim newV As New _Computation
            With newV
                .label = New List(Of String)
                ' Ids come from the largest id in column 0 plus one. An empty grid gives 1, and
                ' gaps left by deleted rows are not refilled.
                .id = GetMaxId() + 1
                .title = Trim(UiTextBox1.Text)
                ' Val reads the leading number and ignores the rest: "12.5x" gives 12.5 and ""
                ' gives 0.
                .value = Val(UiTextBox4.Text)
                .options = options
                .unit = UiComboBox4.Text


                ' New variables always start with deviceId -1; the edit path never changes
                ' deviceId.
                .deviceId = -1
                .funcCode = UiComboBox3.SelectedIndex
                .inAddress = UiIntegerUpDown1.Value
                .inType = UiComboBox2.SelectedIndex
                .inStartBit = UiIntegerUpDown2.Value
                .inBitLength = UiIntegerUpDown3.Value
                .inRatio = Val(UiTextBox2.Text)
                .inOffset = Val(UiTextBox5.Text)
                .outAddress = UiIntegerUpDown4.Value
                .outType = UiComboBox1.SelectedIndex
                .outStartBit = UiIntegerUpDown5.Value
                .outBitLength = UiIntegerUpDown6.Value
                .outRatio = Val(UiTextBox3.Text)
                .outOffset = Val(UiTextBox6.Text)
                .label.Add(UiTextBox7.Text)
                .label.Add(UiTextBox8.Text)
                .connectFlag = UiCheckBox1.Checked
                .warningFlag = UiCheckBox2.Checked
                .storeCycle = UiComboBox6.SelectedIndex
                .storeReset = UiCheckBox3.Checked
                .protocolType = UiComboBox5.SelectedIndex
                Try
                    ' Reads the box as hex, so "1A3" gives 419. Empty or unparsable text throws
                    ' and is stored as 0.
                    .frameId = CLng("&H" & UiTextBox9.Text)
                Catch ex As Exception
                    .frameId = 0
                End Try
            End With

            ' Arguments follow the column order. Column 7 gets the function-code name only for
            ' protocol 1, column 8 gets the frame text only for protocol 2, and columns 27 and 28
            ' hold the edit and delete captions.
            newNode = uidg.AddRow(newV.id, newV.title, newV.value, newV.unit, GetLangString(enum_LangStr.查看), "", GetLangString(newV.protocolType, protoTypeStr),
                                  IIf(newV.protocolType = 1, GetLangString(newV.funcCode, FunctionCode_Str), ""), IIf(newV.protocolType = 2, UiTextBox9.Text, ""),
                                  newV.inAddress, GetLangString(newV.inType, InputTypesStr), newV.inStartBit, newV.inBitLength, newV.inRatio, newV.inOffset,
                                  newV.outAddress, GetLangString(newV.outType, OutputTypesStr), newV.outStartBit, newV.outBitLength, newV.outRatio, newV.outOffset,
                                  UiTextBox7.Text, UiTextBox8.Text, IIf(newV.connectFlag, "√", ""), IIf(newV.warningFlag, "√", ""), GetLangString(newV.storeCycle, SaveCycle_C, SaveCycle_TW, SaveCycle_E), IIf(newV.storeReset, "√", ""),
                                  GetLangString(enum_LangStr.编辑), GetLangString(enum_LangStr.删除))

            ' The row's Tag is the only link from the grid back to its variable; the edit path and
            ' PDVarOutAddress read it.
            uidg.Rows(newNode).Tag = newV
            ' With no string list, the "view" button in column 4 is replaced by a text cell.
            If options Is Nothing Then
                SetCell(uidg.Rows(newNode), 4, New DataGridViewTextBoxCell)
            Else
                If options.Length = 0 Then
                    SetCell(uidg.Rows(newNode), 4, New DataGridViewTextBoxCell)
                End If
            End If

            Me.Close()

        Else
            ' The flag is raised before the duplicate checks, so it remains set even when a later
            ' check stops the save.
            If Trim(initName) <> Trim(UiTextBox1.Text) Then
                LoadPLCFlag = True
            End If
            ' Passing editRow makes the check skip this row, so keeping the same name is allowed.
            If PDVarNameSame(Trim(UiTextBox1.Text), editRow) Then
                MsgBox(GetLangString(enum_LangStr.名称已使用), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
                UiTextBox1.Focus()
                Exit Sub
            End If
            If PDVarOutAddress(UiIntegerUpDown4.Value, UiComboBox1.SelectedIndex, editRow) Then
                MsgBox(GetLangString(enum_LangStr.输出地址不能重复), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
                Exit Sub
            End If
            ' Clearing before the two Adds keeps label at exactly two entries, the same as a new
            ' variable.
            EditVarb.label.Clear()
            With EditVarb
                .title = Trim(UiTextBox1.Text)
                .value = Val(UiTextBox4.Text)
                .options = options
                .unit = UiComboBox4.Text


                .funcCode = UiComboBox3.SelectedIndex
                .inAddress = UiIntegerUpDown1.Value
                .inType = UiComboBox2.SelectedIndex
                .inStartBit = UiIntegerUpDown2.Value
                .inBitLength = UiIntegerUpDown3.Value
                .inRatio = Val(UiTextBox2.Text)
                .inOffset = Val(UiTextBox5.Text)
                .outAddress = UiIntegerUpDown4.Value
                .outType = UiComboBox1.SelectedIndex
                .outStartBit = UiIntegerUpDown5.Value
                .outBitLength = UiIntegerUpDown6.Value
                .outRatio = Val(UiTextBox3.Text)
                .outOffset = Val(UiTextBox6.Text)
                .label.Add(UiTextBox7.Text)
                .label.Add(UiTextBox8.Text)
                .connectFlag = UiCheckBox1.Checked
                .warningFlag = UiCheckBox2.Checked
                .storeCycle = UiComboBox6.SelectedIndex
                .storeReset = UiCheckBox3.Checked
                .protocolType = UiComboBox5.SelectedIndex
                Try
                    .frameId = CLng("&H" & UiTextBox9.Text)
                Catch ex As Exception
                    .frameId = 0
                End Try
            End With

            ' Cell 2 shows the trimmed typed text, while the object holds Val of it. The LostFocus
            ' handler normally makes the two agree.
            editRow.Cells(1).Value = Trim(UiTextBox1.Text)
            editRow.Cells(2).Value = Trim(UiTextBox4.Text)
            editRow.Cells(3).Value = UiComboBox4.Text
            ' Column 4 is rebuilt on each save, because the string list may have gone from empty
            ' to filled or back.
            If options Is Nothing Then
                SetCell(editRow, 4, New DataGridViewTextBoxCell)
            Else
                If options.Length = 0 Then
                    SetCell(editRow, 4, New DataGridViewTextBoxCell)
                Else
                    SetCell(editRow, 4, New DataGridViewButtonCell)
                    editRow.Cells(4).Value = GetLangString(enum_LangStr.查看)
                    ' The new button cell copies the style of column 27, the edit-button column.
                    editRow.Cells(4).Style = editRow.Cells(27).Style
                End If

            End If

            ' Columns 6 to 8 follow the same protocol rule as AddRow: the function code only for
            ' protocol 1, the frame text only for protocol 2.
            editRow.Cells(6).Value = GetLangString(EditVarb.protocolType, protoTypeStr)
            editRow.Cells(7).Value = IIf(EditVarb.protocolType = 1, GetLangString(EditVarb.funcCode, FunctionCode_Str), "")
            editRow.Cells(8).Value = IIf(EditVarb.protocolType = 2, UiTextBox9.Text, "")
            editRow.Cells(9).Value = EditVarb.inAddress
            editRow.Cells(10).Value = GetLangString(EditVarb.inType, InputTypesStr)
            editRow.Cells(11).Value = EditVarb.inStartBit
            editRow.Cells(12).Value = EditVarb.inBitLength
            editRow.Cells(13).Value = EditVarb.inRatio
            editRow.Cells(14).Value = EditVarb.inOffset
            editRow.Cells(15).Value = EditVarb.outAddress
            editRow.Cells(16).Value = GetLangString(EditVarb.outType, OutputTypesStr)
            editRow.Cells(17).Value = EditVarb.outStartBit
            editRow.Cells(18).Value = EditVarb.outBitLength
            editRow.Cells(19).Value = EditVarb.outRatio
            editRow.Cells(20).Value = EditVarb.outOffset

            editRow.Cells(21).Value = UiTextBox7.Text
            editRow.Cells(22).Value = UiTextBox8.Text
            editRow.Cells(23).Value = IIf(EditVarb.connectFlag, "√", "")
            editRow.Cells(24).Value = IIf(EditVarb.warningFlag, "√", "")
            editRow.Cells(25).Value = GetLangString(EditVarb.storeCycle, SaveCycle_C, SaveCycle_TW, SaveCycle_E)
            editRow.Cells(26).Value = IIf(EditVarb.storeReset, "√", "")

            ' EditVarb is already the object in the Tag; the assignment reattaches that same
            ' reference.
            editRow.Tag = EditVarb


            Me.Close()


        End If
    End Sub

    ''' <summary>
    ''' 任务名称是否已存在
    ''' </summary>
    ''' <param name="strName">当前名称</param>
    ''' <param name="editRow">除自己外判断</param>
    ''' <returns>true已经存在 false没有重复</returns>
    ''' <remarks></remarks>
    Private Function PDVarNameSame(ByVal strName As String, Optional ByVal editRow As DataGridViewRow = Nothing) As Boolean
        ' Returns True on the first row whose column 1 equals strName exactly, so the match is
        ' case-sensitive and untrimmed on the grid side. An empty grid returns False.
        Dim drv As DataGridViewRow
        For Each drv In uidg.Rows
            If editRow IsNot Nothing Then   '编辑中
                If drv Is editRow Then  '本身跳过
                    Continue For
                End If
                If strName = drv.Cells(1).Value Then
                    Return True
                End If
            Else
                If strName = drv.Cells(1).Value Then
                    Return True
                End If
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' 重复不能有重复的
    ''' </summary>
    ''' <param name="modbusAddress"></param>
    ''' <param name="outType">该地址是否12两个地址</param>
    ''' <param name="editRow"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PDVarOutAddress(ByVal modbusAddress As Integer, ByVal outType As Integer, Optional ByVal editRow As DataGridViewRow = Nothing) As Boolean
        Dim r As _Computation
        Dim drv As DataGridViewRow
        ' Output address -1 is never reported as a clash.
        If modbusAddress = -1 Then Return False

        ' Types 2 and above occupy two addresses, N and N+1. A clash is an equal address, an
        ' existing two-address row covering the new address, or a new two-address value covering
        ' an existing one. For example, with a type-2 row at 10, a new address 11 clashes, and so
        ' does 9 with type 2.
        For Each drv In uidg.Rows
            r = CType(drv.Tag, _Computation)
            If editRow IsNot Nothing Then   '编辑中
                If drv Is editRow Then  '本身跳过
                    Continue For
                End If
                If modbusAddress = r.outAddress Then
                    Return True
                End If
                If r.outType >= 2 Then  '检查上地址
                    If r.outAddress + 1 = modbusAddress Then
                        Return True
                    End If
                End If
                If outType >= 2 Then    '增加大于11的
                    If r.outAddress = modbusAddress + 1 Then
                        Return True
                    End If
                End If
            Else
                If modbusAddress = r.outAddress Then
                    Return True
                End If
                If r.outType >= 2 Then  '检查上地址
                    If r.outAddress + 1 = modbusAddress Then
                        Return True
                    End If
                End If
                If outType >= 2 Then    '增加大于11的
                    If r.outAddress = modbusAddress + 1 Then
                        Return True
                    End If
                End If
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' 得到当前ID的最大值
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetMaxId() As Integer
        ' Column 0 is read through Val, so non-numeric ids count as 0 and cannot lower the result
        ' below 0.
        Dim m As Integer = 0
        Dim drv As DataGridViewRow
        For Each drv In uidg.Rows
            If Val(drv.Cells(0).Value) > m Then
                m = Val(drv.Cells(0).Value)
            End If
        Next
        Return m
    End Function

    Private Sub UiSymbolButton1_Click(sender As Object, e As EventArgs) Handles UiSymbolButton1.Click
        ' Hands the current list to the string-list dialog and reads back whatever the dialog
        ' holds once its modal run ends.
        Frm_EditVarStr.options = options
        Frm_EditVarStr.ShowDialog()
        options = Frm_EditVarStr.options

        Frm_EditVarStr.Close()
    End Sub
    ''' <summary>
    ''' 是否启用枚举变量设置
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub UiComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)
        If UiComboBox1.SelectedIndex = 0 Then   '模拟量不能设置
            UiSymbolButton1.Enabled = False
        Else
            UiSymbolButton1.Enabled = True
        End If
    End Sub

    Private Sub UiTextBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles UiTextBox2.KeyPress, UiTextBox4.KeyPress, UiTextBox5.KeyPress, UiTextBox3.KeyPress, UiTextBox6.KeyPress
        Dim t As String

        ' sender is Object, so Text and SelectionStart are late-bound, which needs Option Strict
        ' Off. t is the text that remains once the typed key replaces the selection.
        t = sender.Text.Remove(sender.SelectionStart, sender.SelectionLength)    '当前有效值

        ' Digits and Backspace pass unchecked. A '.' is refused on empty text, when a '.' already
        ' exists, directly after a leading '-', or at position 0. For example, "12" with the caret
        ' at 2 accepts '.' and gives "12.".
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Back) Then  '数字，点，-
            If e.KeyChar = "." Then
                If t = "" Then  '开头为. 过滤
                    e.Handled = True
                    Exit Sub
                End If
                If t.Contains(".") Then  '有.了
                    e.Handled = True
                    Exit Sub
                End If
                If Strings.Left(t, 1) = "-" And sender.SelectionStart = 1 Then
                    e.Handled = True
                    Exit Sub
                End If
                If sender.SelectionStart = 0 Then
                    e.Handled = True
                    Exit Sub
                End If
                e.Handled = False
            Else
                e.Handled = False
            End If
        Else
            ' A '-' is accepted only on empty text or at the first position of a text without one. Every other
            ' character except digits, '.' and Backspace is refused.
            If e.KeyChar = "-" Then
                If t = "" Then   '没有数字时可以输入-
                    e.Handled = False
                    Exit Sub
                End If
                If sender.SelectionStart = 0 And Strings.Left(t, 1) <> "-" Then
                    e.Handled = False
                    Exit Sub
                End If
                e.Handled = True
            Else
                e.Handled = True
            End If
        End If
    End Sub


    Private Sub UiTextBox2_LostFocus(sender As Object, e As EventArgs) Handles UiTextBox2.LostFocus, UiTextBox4.LostFocus, UiTextBox5.LostFocus, UiTextBox3.LostFocus, UiTextBox6.LostFocus
        ' Runs before the pattern check, so "12." is trimmed to "12" instead of being reset.
        If Strings.Right(sender.Text, 1) = "." Then     '最后一个为. 删除掉
            sender.Text = Strings.Left(sender.Text, sender.Text.Length - 1)
        End If
        ' Accepts an optional '-', digits, and an optional fraction with at least one digit.
        ' "-3.5" is kept, while "-", "" and ".5" become "0". This also covers pasted text that
        ' KeyPress never saw.
        Dim r As New Regex("^(-?\d+)(\.\d+)?$")
        If r.IsMatch(sender.Text) = False Then
            sender.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Sets captions for Simplified and Traditional Chinese; any other Language value falls through
    ''' to English.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.简体中文 Then
            UiLabel7.Text = "名称"
            UiLabel9.Text = "默认值"
            UiLabel16.Text = "单位"
            UiSymbolButton1.Text = "字串列表"
            UiLabel3.Text = "功能码"
            UiLabel4.Text = "输入地址"
            UiLabel2.Text = "计算方法"
            UiLabel5.Text = "起始位"
            UiLabel6.Text = "位数"
            UiLabel8.Text = "输入倍率"
            UiLabel12.Text = "输入偏移量"

            UiLabel11.Text = "输出地址"
            UiLabel1.Text = "输出类型"
            UiLabel10.Text = "起始位"
            UiLabel13.Text = "位数"
            UiLabel14.Text = "输出倍率"
            UiLabel15.Text = "输出偏移量"

            UiLabel17.Text = "中文显示"
            UiLabel18.Text = "英文显示"
            UiCheckBox1.Text = "通信状态"
            UiCheckBox2.Text = "报警状态"
            UiLabel19.Text = "输入类型"

            UiLabel22.Text = "起始字节"
            UiLabel20.Text = "帧ID(0x)"

            UiLabel21.Text = "存盘周期"
            UiCheckBox3.Text = "存盘后新值归零"
            UiSymbolButton3.Text = "确定"
            UiSymbolButton4.Text = "取消"
        ElseIf Language = _Language.繁体中文 Then
            UiLabel7.Text = "名稱"
            UiLabel9.Text = "默認值"
            UiLabel16.Text = "單位"
            UiSymbolButton1.Text = "字串列表"
            UiLabel3.Text = "功能碼"
            UiLabel4.Text = "輸入地址"
            UiLabel2.Text = "計算方法"
            UiLabel5.Text = "起始位"
            UiLabel6.Text = "位數"
            UiLabel8.Text = "輸入倍率"
            UiLabel12.Text = "輸入偏移量"

            UiLabel11.Text = "輸出地址"
            UiLabel1.Text = "輸出類型"
            UiLabel10.Text = "起始位"
            UiLabel13.Text = "位數"
            UiLabel14.Text = "輸出倍率"
            UiLabel15.Text = "輸出偏移量"

            UiLabel17.Text = "中文顯示"
            UiLabel18.Text = "英文顯示"
            UiCheckBox1.Text = "通信狀態"
            UiCheckBox2.Text = "報警狀態"
            UiLabel19.Text = "輸入類型"
            UiLabel22.Text = "起始字節"
            UiLabel20.Text = "幀ID(0x)"
            UiLabel21.Text = "存盤週期"
            UiCheckBox3.Text = "存盤後新值歸零"
            UiSymbolButton3.Text = "確定"
            UiSymbolButton4.Text = "取消"
        Else
            UiLabel7.Text = "Name"
            UiLabel9.Text = "Default Value"
            UiLabel16.Text = "Unit"
            UiSymbolButton1.Text = "String"
            UiLabel3.Text = "Function Code"
            UiLabel4.Text = "Input Addr."
            UiLabel2.Text = "Compute method"
            UiLabel5.Text = "Start"
            UiLabel6.Text = "Digit"
            UiLabel8.Text = "Rate"
            UiLabel12.Text = "Offset"

            UiLabel11.Text = "Output Addr."
            UiLabel1.Text = "Output Type"
            UiLabel10.Text = "Start"
            UiLabel13.Text = "Digit"
            UiLabel14.Text = "Rate"
            UiLabel15.Text = "Offset"

            UiLabel17.Text = "Chinese"
            UiLabel18.Text = "English"
            UiCheckBox1.Text = "Communicating state"
            UiCheckBox2.Text = "Alarm state"
            UiLabel19.Text = "Input Type"

            UiLabel22.Text = "Start"
            UiLabel20.Text = "Frame(0x)"

            UiLabel21.Text = "Save cycle"
            UiCheckBox3.Text = "The new value returns to zero after saving"
            UiSymbolButton3.Text = "Ok"
            UiSymbolButton4.Text = "Cancel"
        End If
    End Sub

    Private Sub UiTextBox4_TextChanged(sender As Object, e As EventArgs) Handles UiTextBox4.TextChanged

    End Sub

    ''' <summary>
    ''' Only input types 0 and 1 enable the start-bit and bit-count fields. Values left in the
    ''' disabled fields are still saved.
    ''' </summary>
    Private Sub UiComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UiComboBox2.SelectedIndexChanged
        If UiComboBox2.SelectedIndex = 0 Or UiComboBox2.SelectedIndex = 1 Then
            UiLabel5.Enabled = True
            UiIntegerUpDown2.Enabled = True
            UiLabel6.Enabled = True
            UiIntegerUpDown3.Enabled = True
        Else
            UiLabel5.Enabled = False
            UiIntegerUpDown2.Enabled = False
            UiLabel6.Enabled = False
            UiIntegerUpDown3.Enabled = False
        End If
    End Sub

    Private Sub UiComboBox1_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles UiComboBox1.SelectedIndexChanged, UiComboBox6.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Index 0 disables Panel1 and leaves visibility unchanged. Index 1 shows the function-code
    ''' controls and UiLabel4, and index 2 shows the frame-ID controls and UiLabel22 in the same
    ''' places. UiIntegerUpDown1 stays visible in both cases.
    ''' </summary>
    Private Sub UiComboBox5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UiComboBox5.SelectedIndexChanged
        Select Case UiComboBox5.SelectedIndex
            Case 0  '无
                Panel1.Enabled = False
            Case 1
                Panel1.Enabled = True
                UiLabel3.Visible = True
                UiComboBox3.Visible = True
                UiLabel20.Visible = False
                UiTextBox9.Visible = False
                UiLabel4.Visible = True

                UiLabel22.Visible = False

            Case 2
                Panel1.Enabled = True
                UiLabel3.Visible = False
                UiComboBox3.Visible = False
                UiLabel20.Visible = True
                UiTextBox9.Visible = True
                UiLabel4.Visible = False

                UiLabel22.Visible = True
        End Select
    End Sub

    Private Sub UiTextBox3_TextChanged(sender As Object, e As EventArgs) Handles UiTextBox3.TextChanged

    End Sub


    Private Sub UiTextBox9_TextChanged(sender As Object, e As EventArgs) Handles UiTextBox9.TextChanged

    End Sub

    Private Sub UiTextBox9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles UiTextBox9.KeyPress
        ' Allows decimal digits, A-F in either case, '.' and Backspace; any other key is dropped.
        ' Text that later fails the hex parse is saved as frameId 0.
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Back) _
            Or (e.KeyChar >= "A" And e.KeyChar <= "F") Or (e.KeyChar >= "a" And e.KeyChar <= "f")) Then  '数字,ChrW(Keys.Back)
            e.Handled = True
        End If
    End Sub
End Class
