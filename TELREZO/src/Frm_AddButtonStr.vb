''' <summary>
''' Edits the option list held in editConfig. On load, each stored option becomes a UC_AddBtStrEdit
''' row showing its first label, and the row at index value has its radio checked. Rows can be added
''' or all cleared. OK rebuilds options from the rows in panel order and stores the checked row's
''' index in value. Cancel closes without touching editConfig.
''' </summary>
Public Class Frm_AddButtonStr
    ''' <summary>
    ''' Must be set before the form loads. Only the OK handler writes back to it.
    ''' </summary>
    Friend editConfig As Mod_Structs._Computation

    Private Sub Frm_LoopRequest_Load(sender As Object, e As EventArgs) Handles Me.Load
        Linguister()
        If editConfig.options IsNot Nothing Then
            For i = 0 To editConfig.options.Length - 1
                Dim uc As New UC_AddBtStrEdit
                UiFlowLayoutPanel1.Add(uc)
                ' Only the first label is shown. On OK each option gets a one-item list, so any
                ' further labels are dropped.
                If editConfig.options(i).label IsNot Nothing AndAlso editConfig.options(i).label.Count > 0 Then uc.UiTextBox2.Text = editConfig.options(i).label(0)
                ' value is a zero-based row index. If it is out of range, no row starts checked.
                If i = editConfig.value Then
                    uc.UiRadioButton1.Checked = True
                    uc.UiTextBox2.Focus()
                End If
            Next
        End If
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        ' ReDim without Preserve discards the old entries. An empty panel gives Count - 1 = -1,
        ' which yields a zero-length array.
        ReDim editConfig.options(UiFlowLayoutPanel1.FlowLayoutPanel.Controls.Count - 1)
        ' Falls back to row 0 if no radio is checked. When several are checked, the last one in
        ' panel order wins.
        editConfig.value = 0
        For i = 0 To UiFlowLayoutPanel1.FlowLayoutPanel.Controls.Count - 1
            With CType(UiFlowLayoutPanel1.FlowLayoutPanel.Controls(i), UC_AddBtStrEdit)
                editConfig.options(i).label = New List(Of String) From {.UiTextBox2.Text}
                If .UiRadioButton1.Checked = True Then
                    editConfig.value = i
                End If
            End With
        Next

        Me.Close()

    End Sub

    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click
        Dim uc = New UC_AddBtStrEdit
        UiFlowLayoutPanel1.Add(uc)
        If UiFlowLayoutPanel1.FlowLayoutPanel.Controls.Count = 1 Then uc.UiRadioButton1.Checked = True ' 第一个默认选中
    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Me.Close()
    End Sub

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), MsgBoxStyle.Information + MsgBoxStyle.OkCancel, GetLangString(enum_LangStr.提示)) = MsgBoxResult.Ok Then
            ' Only the rows are removed. editConfig keeps its old options unless OK is pressed
            ' afterwards.
            UiFlowLayoutPanel1.Clear()
        End If
    End Sub

    Private Sub Linguister()
        '语言
        If Language = _Language.简体中文 Then
            Me.Text = "按键选项设置"
            Me.uiSymbolButton1.Text = "添加选项"
            Me.UiSymbolButton2.Text = "删除全部"
            Me.UiSymbolButton3.Text = "确定"
            Me.UiSymbolButton4.Text = "取消"
        ElseIf Language = _Language.繁体中文 Then
            Me.Text = "按鍵選項設置"
            Me.uiSymbolButton1.Text = "添加選項"
            Me.UiSymbolButton2.Text = "刪除全部"
            Me.UiSymbolButton3.Text = "確定"
            Me.UiSymbolButton4.Text = "取消"
        Else
            Me.Text = "Key Options"
            Me.uiSymbolButton1.Text = "Add Options"
            Me.UiSymbolButton2.Text = "Delete All"
            Me.UiSymbolButton3.Text = "OK"
            Me.UiSymbolButton4.Text = "Cancel"
        End If
    End Sub
End Class
