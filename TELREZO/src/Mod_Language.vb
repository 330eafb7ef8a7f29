''' <summary>
''' Supplies UI text in simplified Chinese, traditional Chinese or English, chosen by the
''' module-level Language value at the moment of each call. enum_LangStr members index three
''' parallel arrays, so each array must keep its strings in enum order. The overloads that take
''' arrays apply the same language choice to caller-supplied lists. The combo box helpers fill a
''' list from the matching array. Changing Language affects only later calls, not text already
''' shown.
''' </summary>
Module Mod_Language

    ''' <summary>
    ''' Members run from 0 and are used directly as array indexes, so inserting a member shifts
    ''' every later string. The reserved members hold positions 11 to 17.
    ''' </summary>
    Public Enum enum_LangStr
        首页
        端口设置
        设备设置
        计算量
        模块
        数据库设置
        配色设置
        设置量
        PLC
        系统设置
        关于
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
        功能码不能为空
        报文不能为空
        报文位数不对
        名称不能为空
        字符串为空
        查看
        计算量不能为空
        名称已使用
        数据来源不能为空
        最多添加5条数据
        请选择计算量
        不能选择已绑定的计算量
        计算量已绑定设备不能删除
        确定解绑
        设置量不能为空
        不能与自己比较
        保存成功
        保存失败
        确定删除吗
        提示
        警告
        错误
        通讯失败
        退出
        新建
        文件打开错误
        读取配置失败
        增加
        修改
        编辑
        删除
        读取成功
        绑定
        解绑
        今日发电
        有功功率
        写入成功
        写入失败
        设备不能为空
        请选择正确的型号
        PLC调试
        确认将配置写入模块_非专业人员请勿操作
        时间不能为空
        输出地址不能重复
        错误行
        输出地址重复
        未找到
        序号重复
        名称重复
        已连接
        未连接
        正在读配置
        正在写配置
        有子设备不能删除
    End Enum

    Public Enum _Language
        简体中文
        英文
        繁体中文
    End Enum
    ''' <summary>
    ''' Starts as 简体中文, the enum's first value, until it is assigned.
    ''' </summary>
    Public Language As _Language

    ''' <summary>
    ''' Each entry lines up with the enum_LangStr member at the same position. For example, index
    ''' 22, 字符串为空, maps to "还没有字符串，请添加...". The trailing empty strings are slots beyond the last
    ''' member.
    ''' </summary>
    Public Language_C() As String = {"首页",
    "端口设置",
    "设备设置",
    "计算量",
    "模块",
    "数据库设置",
    "配色设置",
    "设置量",
    "PLC",
    "系统设置",
    "关于", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "功能码不能为空", "报文不能为空", "报文位数不对", "名称不能为空", "还没有字符串，请添加...",
    "查看", "计算量不能为空", "名称已使用", "数据来源不能为空", "最多添加5条数据", "请选择计算量", "不能选择已绑定的计算量", "计算量已绑定设备不能删除",
    "确定解绑?", "设置量不能为空", "不能与自己比较", "保存成功", "保存失败", "确定删除吗", "提示", "警告", "错误", "通讯失败", "确定退出?",
    "确定新建配置?", "文件打开错误",
    "读取配置失败", "增加", "修改", "编辑", "删除", "读取成功", "绑定", "解绑", "今日发电", "有功功率", "写入成功", "写入失败", "设备不能为空",
    "请选择正确的型号", "PLC调试", "确认将配置写入模块?非专业人员请勿操作!",
    "时间不能为空", "输出地址不能重复", "错误行：", "输出地址重复：", "未找到", "序号重复：", "名称重复：", "已连接", "未连接", "正在读配置,请稍后...", "正在写配置,请稍后...", "有子设备不能删除", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""}

    Public Language_TW() As String = {"首頁",
    "端口設置",
    "設備設置",
    "計算量",
    "模塊",
    "數據庫設置",
    "配色設置",
    "設置量",
    "PLC",
    "系統設置",
    "關於", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "功能碼不能為空", "報文不能為空", "報文位數不對", "名稱不能為空", "還沒有字符串，請添加...",
    "查看", "計算量不能為空", "名稱已使用", "數據來源不能為空", "最多添加5條數據", "請選擇計算量", "不能選擇已綁定的計算量", "計算量已綁定設備不能刪除",
    "確定解綁?", "設置量不能為空", "不能與自己比較", "保存成功", "保存失敗", "確定刪除嗎", "提示", "警告", "錯誤", "通訊失敗", "確定退出?",
    "確定新建配置?", "文件打開錯誤",
    "讀取配置失敗", "增加", "修改", "編輯", "刪除", "讀取成功", "綁定", "解綁", "今日發電", "有功功率", "寫入成功", "寫入失敗", "設備量不能為空",
    "請選擇正確的型號", "PLC調試", "確認將配置寫入模塊?非專業人員請勿操作!",
    "時間不能為空", "輸出地址不能重複", "錯誤行：", "輸出地址重複：", "未找到", "序號重複：", "名稱重複：", "已連接", "未連接", "正在讀配置,請稍後...", "正在寫配置,請稍後...", "有子設備不能刪除", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""}

    ''' <summary>
    ''' The reserved slots keep the Chinese placeholder text, and the same layout is used as in the
    ''' Chinese arrays.
    ''' </summary>
    Public Language_E() As String = {"Home",
"Port Settings",
"Device Settings",
"Computation",
"Module",
"Database",
"Color",
"Custom Settings",
"PLC",
"System Settings",
"About", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "Function code cannot be empty", "Message cannot be empty", "Message bit error", "Name cannot be empty", "No strings yet please add",
"Display", "The computation cannot be empty", "The name has been used", "Data source cannot be empty", "Max 5 data can be added", "Please select the computation", "The bound computation cannot be selected", "A device that has bound computation cannot be deleted",
"Confirm to unbind?", "The setting cannot be empty", "Cannot compare yourself", "Save successfully!", "Save failure!", "Are you sure to delete?", "Info", "Warn", "Error", "Communication failure", "Do you make sure to exit?",
"New", "File opening error",
"Failed to read configuration", "Add", "Modify", "Edit", "Delete", "Read configuration completed!", "Binding", "Unbind", "Today power", "Active power", "Write configuration completed!", "The download data failure!", "Device cannot be empty",
"Please select the suitable model", "PLC Monitor", "Are you sure to write the configuration in the module? " & vbCrLf & "Please don't operate if you are unprofessional!",
"The time cannot be empty", "The output address must be unique", "Error line :", "Output address repeat:", "Not found", "ID repeat:", "Name repeat:", "Connected", "Not Connected", "Reading configuration,please wait...", "Writing configuration,please wait...", "Has subdevice cannot be deleted", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""}

    ''' <summary>
    ''' Any Language value other than the two Chinese ones falls through to English. The enum value
    ''' is used as the index without a range check. Example: 退出 is member 41, so in English this
    ''' returns "Do you make sure to exit?".
    ''' </summary>
    Public Function GetLangString(index As enum_LangStr) As String
        If Language = _Language.简体中文 Then

            Return Language_C(index)
        ElseIf Language = _Language.繁体中文 Then
            Return Language_TW(index)
        Else
            Return (Language_E(index))
        End If
    End Function

    ''' <summary>
    ''' Bounds are checked only against Str_C, so Str_TW and Str_E must be at least as long. A
    ''' shorter one throws inside the Try and yields "******". A negative or too-large index returns
    ''' an empty string.
    ''' </summary>
    Public Function GetLangString(Index As Integer, Str_C() As String, Str_TW() As String, Str_E() As String) As String
        Try
            If Index < 0 Then Return ("")
            If Index > Str_C.Length - 1 Then Return ("")
            If Language = _Language.简体中文 Then

                Return Str_C(Index)
            ElseIf Language = _Language.繁体中文 Then
                Return Str_TW(Index)
            Else
                Return Str_E(Index)
            End If
        Catch ex As Exception
            Return "******"
        End Try

    End Function


    ''' <summary>
    ''' Same bounds rules as the three-array overload, without any language choice.
    ''' </summary>
    Public Function GetLangString(Index As Integer, Str() As String) As String

        Try
            If Index < 0 Then Return ("")
            If Index > Str.Length - 1 Then Return ("")

            Return Str(Index)
        Catch ex As Exception
            Return "******"
        End Try

    End Function

    ''' <summary>
    ''' Returns the first exact match. A string that is not found returns 0, the same result as a
    ''' match at index 0, so callers cannot tell the two apart.
    ''' </summary>
    Public Function GetIDByString(str As String, StrArr() As String) As Integer
        For i As Integer = 0 To StrArr.Length - 1
            If (str = StrArr(i)) Then
                Return i
            End If
        Next
        Return 0
    End Function


    ''' <summary>
    ''' The list is cleared first, so repeated calls after a language change replace the items. Each
    ''' item's position equals its array index, which matches GetIDByString and GetLangString.
    ''' </summary>
    Sub UICboAddItems(ByRef cbo As Sunny.UI.UIComboBox, Str_C() As String, Str_TW() As String, Str_E() As String)
        cbo.Items.Clear()
        If Language = _Language.简体中文 Then
            cbo.Items.AddRange(Str_C)
        ElseIf Language = _Language.繁体中文 Then
            cbo.Items.AddRange(Str_TW)
        Else
            cbo.Items.AddRange(Str_E)
        End If
    End Sub
    ''' <summary>
    ''' Same as UICboAddItems, but for a standard WinForms ComboBox.
    ''' </summary>
    Sub CboAddItems(ByRef cbo As ComboBox, Str_C() As String, Str_TW() As String, Str_E() As String)
        cbo.Items.Clear()
        If Language = _Language.简体中文 Then
            cbo.Items.AddRange(Str_C)
        ElseIf Language = _Language.繁体中文 Then
            cbo.Items.AddRange(Str_TW)
        Else
            cbo.Items.AddRange(Str_E)
        End If
    End Sub
End Module
