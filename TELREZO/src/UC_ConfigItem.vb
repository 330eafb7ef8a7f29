''' <summary>
''' A row control that shows one computation config item (title, value with unit, output address,
''' output type, ratio and offset) and lets the user edit or delete it. Editing hands the item and
''' its group to Frm_AddConfigItem in edit mode, then reads the edited item back and redraws the
''' row. Both edit and delete set LoadPLCFlag.
''' </summary>
Public Class UC_ConfigItem
    Friend configItem As Mod_Structs._Computation
    Public uccg As UC_ConfigGroup

    Public Sub SetValue()
        UiLabel1.Text = configItem.title
        UiLabel2.Text = configItem.value & " " & configItem.unit

        UiLabel3.Text = configItem.outAddress
        UiLabel10.Text = GetLangString(configItem.outType, OutputTypesStr)
        UiLabel5.Text = configItem.outRatio
        UiLabel7.Text = configItem.outOffset
    End Sub
    '删除配置项
    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        ' The row is detached from its container and then released.
        Me.Parent.Controls.Remove(Me)
        Me.Dispose()
        LoadPLCFlag = True
    End Sub

    '编辑选项
    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click
        Frm_AddConfigItem.uccg = Me.uccg
        Frm_AddConfigItem.editFlag = True
        Frm_AddConfigItem.editConfig = Me.configItem
        Frm_AddConfigItem.ShowDialog()
        ' ShowDialog is modal, so this read runs only after the dialog closes.
        Me.configItem = Frm_AddConfigItem.editConfig
        SetValue()
        Frm_AddConfigItem.Close()
        LoadPLCFlag = True
    End Sub
    Private Sub Linguister()
        If Language = _Language.简体中文 Then
            UiLabel1.Text = "自定义按钮型设置1"
            uiSymbolButton1.Text = "编辑"
            UiSymbolButton2.Text = "删除"
            Exit Sub
        End If
        If Language = _Language.繁体中文 Then
            UiLabel1.Text = "自定義按鈕型設置1"
            uiSymbolButton1.Text = "編輯"
            UiSymbolButton2.Text = "刪除"
            Exit Sub
        End If

        UiLabel1.Text = "Custom button 1"
        uiSymbolButton1.Text = "Edit"
        UiSymbolButton2.Text = "Delete"
    End Sub
    Private Sub UC_ConfigItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Linguister()
        ' SetValue must run after Linguister, because Linguister writes placeholder text into
        ' UiLabel1 and SetValue then overwrites it with the item's title.
        SetValue()
    End Sub
End Class
