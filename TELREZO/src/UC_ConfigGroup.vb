' A user control holding one named group of configuration items, each shown as a UC_ConfigItem
' stacked in FlowLayoutPanel1. Adding or removing an item resizes the panel, and the panel's
' Resize handler then resizes the whole control, so the group grows and shrinks with its item
' count. GetConfigs reads the items back out, stamped with the group's trimmed name.
Option Explicit On
Public Class UC_ConfigGroup
    Private Sub UiTextBox1_TextChanged(sender As Object, e As EventArgs) Handles UiTextBox1.TextChanged
        UiTitlePanel1.Text = UiTextBox1.Text
    End Sub

    Private Sub UC_Device_Load(sender As Object, e As EventArgs) Handles Me.Load
        UiTextBox0.Focus()
        UiSymbolButton3.Top = 0
        Linguister() '语言选择
    End Sub

    Private Sub UiSymbolButton3_Click_1(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        ' Only an OK answer deletes the group; it is taken off its parent's Controls before being
        ' disposed.
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), vbOKCancel + vbInformation, GetLangString(enum_LangStr.提示)) = vbOK Then
            Me.Parent.Controls.Remove(Me)
            Me.Dispose()
        End If
    End Sub

    Private Sub FlowLayoutPanel1_Resize(sender As Object, e As EventArgs) Handles FlowLayoutPanel1.Resize
        ' The extra 112 pixels leave room for the header area above the item list; two items give
        ' a panel of 84 and a control of 196.
        Me.Height = FlowLayoutPanel1.Height + 112
    End Sub

    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click
        ' The dialog is handed this group before it opens so it can reach this control; Close runs
        ' once the modal dialog has returned.
        Frm_AddConfigItem.uccg = Me
        Frm_AddConfigItem.ShowDialog()
        Frm_AddConfigItem.Close()
    End Sub

    ''' <summary>添加新项目</summary>
    Friend Sub AddConfig(configItem As _Computation)
        Dim uccu As New UC_ConfigItem
        uccu.uccg = Me
        uccu.configItem = configItem
        ' SetValue runs after configItem is assigned, so the item can use it when it is shown.
        uccu.SetValue()

        FlowLayoutPanel1.Controls.Add(uccu)
    End Sub

    ''' <summary>获取所有configuration item</summary>
    Friend Function GetConfigs() As _Computation()
        ' The array is sized by every child control, so any child that is not a UC_ConfigItem
        ' leaves a Nothing entry at the end.
        Dim result(FlowLayoutPanel1.Controls.Count - 1) As _Computation
        Dim idx As Integer
        For Each ctrl In FlowLayoutPanel1.Controls
            If TypeOf ctrl Is UC_ConfigItem Then
                Dim p As UC_ConfigItem = ctrl
                result(idx) = p.configItem
                ' Each item carries its group's current name, also after the group is renamed.
                result(idx).groupName = Trim(UiTextBox1.Text)
                idx += 1
            End If
        Next
        Return result
    End Function


    Private Sub FlowLayoutPanel1_ControlRemoved(sender As Object, e As ControlEventArgs) Handles FlowLayoutPanel1.ControlRemoved
        ' Each item row is counted as 37 pixels plus 10 of padding, so three items give a panel
        ' height of 121.
        FlowLayoutPanel1.Height = FlowLayoutPanel1.Controls.Count * 37 + 10
    End Sub

    Private Sub FlowLayoutPanel1_ControlAdded(sender As Object, e As ControlEventArgs) Handles FlowLayoutPanel1.ControlAdded
        FlowLayoutPanel1.Height = FlowLayoutPanel1.Controls.Count * 37 + 10
    End Sub

    Private Sub Linguister()
        ' Any language other than the two Chinese variants gets the English labels.
        Select Case Language
            Case _Language.简体中文
                UiLabel1.Text = "组名称"
                uiSymbolButton1.Text = "添加设置量"
                UiLabel2.Text = "名称"
                UiLabel9.Text = "值"
                UiLabel4.Text = "输出地址"
                UiLabel11.Text = "输出类型"
                UiLabel6.Text = "倍率"
                UiLabel8.Text = "偏移量"
            Case _Language.繁体中文
                UiLabel1.Text = "組名稱"
                uiSymbolButton1.Text = "添加設置量"
                UiLabel2.Text = "名稱"
                UiLabel9.Text = "值"
                UiLabel4.Text = "輸出地址"
                UiLabel11.Text = "輸出類型"
                UiLabel6.Text = "倍率"
                UiLabel8.Text = "偏移量"
            Case Else
                UiLabel1.Text = "Name"
                uiSymbolButton1.Text = "  Add"
                UiLabel2.Text = "Name"
                UiLabel9.Text = "Value"
                UiLabel4.Text = "Output addr."
                UiLabel11.Text = "Output type"
                UiLabel6.Text = "Rate"
                UiLabel8.Text = "Offset"
        End Select
    End Sub
End Class
