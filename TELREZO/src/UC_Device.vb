' A user control that edits one device record held in the device field. ReadValue copies that
' record into the controls and WriteValue copies the controls back, so the caller must set device,
' uiFLP and frmdset before the control loads or is deleted. The buttons open the message and
' computation dialogs, passing this control through their shared ucd field. Deleting is refused
' while a sibling control names this device as its parent. Export writes the record, with its
' resolved computations, to a JSON .jdev file.
Imports Sunny.UI
Imports Newtonsoft
Public Class UC_Device
    ''' <summary>
    ''' Record being edited; Load shows its id, so it must be assigned before the control is
    ''' displayed.
    ''' </summary>
    Friend device As Mod_Structs._Device
    ''' <summary>
    ''' Flow panel holding the sibling device controls, scanned on delete for child devices.
    ''' </summary>
    Friend uiFLP As UIFlowLayoutPanel
    Friend frmdset As Frm_DeviceSet
    Public Sub New()
        InitializeComponent()
        ' The combos are filled here so that the indexes set later by ReadValue have items to
        ' select.
        Mod_Language.UICboAddItems(UiComboBox1, ComPortStr_C, ComPortStr_TW, ComPortStr_E)
        Mod_Language.UICboAddItems(UiComboBox2, DeviceType_C, DeviceType_TW, DeviceType_E)
    End Sub
    Private Sub UiTextBox1_TextChanged(sender As Object, e As EventArgs) Handles UiTextBox1.TextChanged
        Me.UiTitlePanel1.Text = Me.UiTextBox1.Text
    End Sub

    Private Sub UC_Device_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.UiTextBox0.Focus()
        ' Keeps both buttons on the top edge regardless of designer placement.
        Me.UiSymbolButton3.Top = 0
        Me.UiSymbolButton4.Top = 0
        Me.UiLabel9.Text = device.id
        Linguister()
    End Sub
    Private Sub UiSwitch1_ValueChanged_1(sender As Object, value As Boolean) Handles UiSwitch1.ValueChanged
        If value Then Me.Panel1.Enabled = True Else Me.Panel1.Enabled = False
    End Sub
    Private Sub UiComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UiComboBox1.SelectedIndexChanged
        ' Only index 5 shows Panel2; any other index, including -1 for no selection, hides it.
        If UiComboBox1.SelectedIndex = 5 Then Me.Panel2.Visible = True Else Me.Panel2.Visible = False
    End Sub
    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click
        If Trim(Me.UiTextBox1.Text) = "" Then MsgBox(GetLangString(enum_LangStr.名称不能为空), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示)) : Exit Sub
        ' The dialog is reached through its default instance, so ucd must be set before
        ' ShowDialog; Close runs after the modal dialog returns.
        Frm_LoopRequest.ucd = Me
        Frm_LoopRequest.ShowDialog()
        Frm_LoopRequest.Close()
    End Sub

    Private Sub UiSymbolButton3_Click_1(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        For Each ctrltmp In uiFLP.FlowLayoutPanel.Controls
            If TypeOf ctrltmp Is UC_Device Then
                ' Val parses the leading number of the sibling's parent text, so "12" gives 12 and
                ' non-numeric text gives 0.
                If Val(CType(ctrltmp, UC_Device).UiComboBox3.Text) = device.id Then
                    MsgBox(GetLangString(enum_LangStr.有子设备不能删除), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
                    Exit Sub
                End If
            End If
        Next
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, GetLangString(enum_LangStr.提示)) = vbOK Then
            ' Computations are unbound before the control is removed, and the combos are refreshed
            ' so the removed id drops out; Dispose comes last, after this control's fields have
            ' been used.
            UnBindComputationByDeviceId(device.id)
            Me.Parent.Controls.Remove(Me)
            frmdset.changeComboItem()
            LoadPLCFlag = True
            Me.Dispose()
        End If
    End Sub

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        If Trim(Me.UiTextBox1.Text) = "" Then MsgBox(GetLangString(enum_LangStr.名称不能为空), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示)) : Exit Sub
        ' Only the title is written back before the dialog; other edits wait for WriteValue.
        Me.device.title = Me.UiTextBox1.Text
        Frm_VariableList.ucd = Me
        Frm_VariableList.ShowDialog()
        Frm_VariableList.Close()
    End Sub

    Public Sub ReadValue()
        UiSwitch1.Active = device.enable
        Me.UiLabel9.Text = device.id
        ' portId is used directly as a combo index.
        Me.UiComboBox1.SelectedIndex = device.portId
        Me.UiTextBox1.Text = device.title
        Me.UiIntegerUpDown1.Value = device.slaveId
        Me.UiipTextBox1.Text = device.ipAddress
        Me.UiIntegerUpDown2.Value = device.ipPort
        ' devicetype is stored 1-based and the combo is 0-based: type 3 selects index 2.
        Me.UiComboBox2.SelectedIndex = device.devicetype - 1
        ' The parent id is kept in Tag rather than selected, but WriteValue reads the combo Text
        ' instead.
        Me.UiComboBox3.Tag = device.parentid
    End Sub
    Public Sub WriteValue()
        device.enable = UiSwitch1.Active
        device.portId = UiComboBox1.SelectedIndex
        device.title = Me.UiTextBox1.Text
        device.slaveId = Me.UiIntegerUpDown1.Value
        device.ipAddress = Me.UiipTextBox1.Text
        device.ipPort = Me.UiIntegerUpDown2.Value
        device.devicetype = Me.UiComboBox2.SelectedIndex + 1
        ' Empty or non-numeric text gives a parent id of 0.
        device.parentid = Val(UiComboBox3.Text)
    End Sub
    Private Sub Linguister()
        ' Any language other than the two Chinese values falls through to English labels.
        If Language = _Language.简体中文 Then
            Me.UiSwitch1.ActiveText = "开"
            Me.UiSwitch1.InActiveText = "关"
            Me.UiLabel1.Text = "设备名称"
            Me.UiLabel2.Text = "通讯端口"
            Me.UiLabel3.Text = "模块地址"
            Me.UiLabel6.Text = "端口号"
            Me.uiSymbolButton1.Text = "报文设置"
            Me.UiSymbolButton2.Text = "绑定计算量"
            Me.UiLabel10.Text = "设备类型"
            Me.UiLabel11.Text = "上级设备ID"
        ElseIf Language = _Language.繁体中文 Then
            Me.UiSwitch1.ActiveText = "開"
            Me.UiSwitch1.InActiveText = "關"
            Me.UiLabel1.Text = "設備名稱"
            Me.UiLabel2.Text = "通訊端口"
            Me.UiLabel3.Text = "模塊地址"
            Me.UiLabel6.Text = "端口號"
            Me.uiSymbolButton1.Text = "報文設置"
            Me.UiSymbolButton2.Text = "綁定計算量"
            Me.UiLabel10.Text = "設備類型"
            Me.UiLabel11.Text = "上級設備ID"
        Else
            Me.UiSwitch1.ActiveText = "ON"
            Me.UiSwitch1.InActiveText = "Off"
            Me.UiLabel1.Text = "Name"
            Me.UiLabel2.Text = "Port"
            Me.UiLabel3.Text = "Address"
            Me.UiLabel6.Text = "Port number"
            Me.uiSymbolButton1.Text = "Message"
            Me.UiSymbolButton2.Text = "Computation"
            Me.UiLabel10.Text = "Device Type"
            Me.UiLabel11.Text = "Parent ID"
        End If
    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Try
            If Trim(Me.UiTextBox1.Text) = "" Then MsgBox(GetLangString(enum_LangStr.名称不能为空), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示)) : Exit Sub
            ' Writing back first makes the file reflect the current on-screen edits.
            Me.WriteValue()
            Using dlg As New SaveFileDialog
                dlg.FileName = ""
                dlg.Filter = "File|*.jdev"
                If dlg.ShowDialog() = DialogResult.OK Then
                    ' Each computation id is resolved with GetVarById; results whose id is -1 are
                    ' dropped. When there are no ids, device.computations is left unchanged.
                    If device.computationIds IsNot Nothing Then
                        Dim comp As Mod_Structs._Computation
                        Dim comps As New List(Of Mod_Structs._Computation)
                        For Each i In device.computationIds
                            comp = GetVarById(i)
                            If comp.id <> -1 Then
                                comps.Add(comp)
                            End If
                        Next
                        device.computations = comps.ToArray
                    End If

                    Dim jsset As New Newtonsoft.Json.JsonSerializerSettings
                    ' Fields that are Nothing are omitted from the JSON output.
                    jsset.NullValueHandling = Json.NullValueHandling.Ignore
                    Dim Jstr As String = Newtonsoft.Json.JsonConvert.SerializeObject(device, Newtonsoft.Json.Formatting.Indented, jsset)
                    ' False overwrites any existing file at the chosen path.
                    My.Computer.FileSystem.WriteAllText(dlg.FileName, Jstr, False)
                    ' A temporary centred form hosts the one-second success tip.
                    Using frm As New UIForm
                        frm.StartPosition = FormStartPosition.CenterScreen
                        frm.ShowSuccessTip(GetLangString(enum_LangStr.保存成功), 1000, False)
                    End Using
                End If
            End Using
        Catch ex As Exception
            ' Any exception during validation, dialog, serialization or writing ends here and is
            ' only reported with a tip.
            Using frm As New UIForm
                frm.StartPosition = FormStartPosition.CenterScreen
                frm.ShowErrorTip(GetLangString(enum_LangStr.保存失败), 1000, False)
            End Using
        End Try

    End Sub


    Private Sub UiComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UiComboBox3.SelectedIndexChanged
        ' This replaces the parent id that ReadValue stored in Tag with the selected item.
        UiComboBox3.Tag = UiComboBox3.SelectedItem
    End Sub
End Class
