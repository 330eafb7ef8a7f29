' Dialog for adding or editing one polling request (function code, communication type, register
' address, register count, polling interval and timeout) in a caller's grid. The caller sets uidg,
' editFlag and, when editing, editRow before showing it. On load it either applies add defaults or
' fills the controls from editRow.Tag. OK either appends a new grid row with the next id or
' rewrites editRow's cells and Tag, then closes.
Imports Sunny.UI

Public Class Frm_AddRequest
    ''' <summary>
    ''' Target grid. GetMaxId scans it, and new rows are added to it.
    ''' </summary>
    Public uidg As UIDataGridView
    Public editFlag As Boolean = False '是否为编辑行标志
    ''' <summary>
    ''' Read only when editFlag is True. Its Tag must hold a _LoopRequest.
    ''' </summary>
    Public editRow As DataGridViewRow '编辑行
    Friend editLoopRequest As _LoopRequest 
    Private Sub Frm_AddRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '根据语言切换文字
        Linguister()

        '通信文本
        UiComboBox2.Items.AddRange(ComType)
        ' Add mode defaults: function code "3" and the first communication type.
        If editFlag = False Then
            Me.Text = GetLangString(enum_LangStr.增加)
            UiComboBox1.Text = "3"
            UiComboBox2.SelectedIndex = 0
            Exit Sub
        End If
        Me.Text = GetLangString(enum_LangStr.修改)
        ' Edit mode starts from the request stored in the row's Tag.
        editLoopRequest = editRow.Tag
        With editLoopRequest
            UiComboBox1.Text = .functionCode
            UiComboBox2.SelectedIndex = .type
            UiIntegerUpDown1.Value = .startOffset
            UiIntegerUpDown2.Value = .numberOfRegisters
            UiIntegerUpDown3.Value = .interval
            UiIntegerUpDown4.Value = .timeout

        End With
    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Close()
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        ' A blank or whitespace-only function code is rejected and the form stays open.
        If Trim(UiComboBox1.Text) = "" Then
            MsgBox(GetLangString(enum_LangStr.功能码不能为空), vbInformation + vbOKOnly, GetLangString(enum_LangStr.提示))
            UiComboBox1.Focus()
            Exit Sub
        End If
        '增加行
        If editFlag = False Then
            ' Ids continue from the largest id in the grid. For example, existing ids 1, 4 and 2
            ' give 5, and an empty grid gives 1.
            Dim id As Integer = GetMaxId() + 1
            With editLoopRequest
                .id = id
                .functionCode = UiComboBox1.Text
                .type = UiComboBox2.SelectedIndex
                .startOffset = UiIntegerUpDown1.Value
                .numberOfRegisters = UiIntegerUpDown2.Value
                .interval = UiIntegerUpDown3.Value
                .timeout = UiIntegerUpDown4.Value
                ' AddRow returns the new row's index, so id now holds that index. The Tag is set
                ' on that row so that later edits and GetMaxId can read the request.
                id = uidg.AddRow(.id, UiComboBox2.Text, .functionCode, .startOffset, .numberOfRegisters, .interval, .timeout, GetLangString(enum_LangStr.编辑), GetLangString(enum_LangStr.删除))
            End With
            uidg.Rows(id).Tag = editLoopRequest
        Else
            '编辑
            With editLoopRequest
                .functionCode = UiComboBox1.Text
                .type = UiComboBox2.SelectedIndex
                .startOffset = UiIntegerUpDown1.Value
                .numberOfRegisters = UiIntegerUpDown2.Value
                .interval = UiIntegerUpDown3.Value
                .timeout = UiIntegerUpDown4.Value
                ' Cells 1 to 6 follow the column order used by AddRow. Cell 0, the id, stays
                ' unchanged.
                editRow.Cells(1).Value = UiComboBox2.Text
                editRow.Cells(2).Value = .functionCode
                editRow.Cells(3).Value = .startOffset
                editRow.Cells(4).Value = .numberOfRegisters
                editRow.Cells(5).Value = .interval
                editRow.Cells(6).Value = .timeout
                ' Writing the Tag back keeps the row's stored request in step with the cells
                ' shown.
                editRow.Tag = editLoopRequest
            End With
        End If
        Close()
    End Sub

    Private Function GetMaxId() As Integer
        GetMaxId = 0
        For Each dgRow As DataGridViewRow In uidg.Rows
            ' Every row's Tag is treated as a _LoopRequest.
            Dim loopRequest As _LoopRequest = dgRow.Tag
            If loopRequest.id > GetMaxId Then GetMaxId = loopRequest.id
        Next
    End Function
    Private Sub Linguister()
        ' Simplified Chinese, Traditional Chinese, or English for any other language.
        If Language = _Language.简体中文 Then
            UiLabel2.Text = "功能码"
            UiLabel1.Text = "通信类型"
            UiLabel7.Text = "寄存器地址"
            UiLabel8.Text = "寄存器个数"
            UiLabel3.Text = "轮询间隔"
            UiLabel4.Text = "超时间隔"

            UiSymbolButton3.Text = "确定"
            UiSymbolButton4.Text = "取消"
        ElseIf Language = _Language.繁体中文 Then
            UiLabel2.Text = "功能碼"
            UiLabel1.Text = "通信類型"
            UiLabel7.Text = "寄存器地址"
            UiLabel8.Text = "寄存器個數"
            UiLabel3.Text = "輪詢間隔"
            UiLabel4.Text = "超時間隔"
            UiSymbolButton3.Text = "確定"
            UiSymbolButton4.Text = "取消"
        Else
            UiLabel2.Text = "Function code"
            UiLabel1.Text = "Type"
            UiLabel7.Text = "Address"
            UiLabel8.Text = "Digit"
            UiLabel3.Text = "Polling"
            UiLabel4.Text = "Overtime"
            UiSymbolButton3.Text = "OK"
            UiSymbolButton4.Text = "Cancel"
        End If
    End Sub
End Class
