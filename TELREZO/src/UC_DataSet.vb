' Shows one _Dataset as a panel that can be edited, re-labelled for the current language, and
' removed. The constructor fills both combo boxes. The owner must assign dataset before Load,
' because Load copies dataset.type and dataset.dataType into the combo boxes by index. From then
' on, the handlers write the title text and each selected index straight back into that same
' object.
Imports Sunny.UI

Public Class UC_DataSet
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Both combo boxes are filled here, so the SelectedIndex values assigned in Load have
        ' items to point at.
        Dim cbo As UIComboBox = UiComboBox1
        Call UICboAddItems(cbo, DataBaseType_C, DataBaseType_TW, DataBaseType_E)
        UiComboBox1 = cbo
        cbo = UiComboBox2
        Call UICboAddItems(cbo, DataType_C, DataType_TW, DataType_E)
        UiComboBox2 = cbo


        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Shared with the owner and with the edit dialog, and must not be Nothing once Load or any
    ''' change handler runs.
    ''' </summary>
    Friend dataset As _Dataset

    Private Sub UiTextBox1_TextChanged(sender As Object, e As EventArgs) Handles UiTextBox1.TextChanged
        Me.UiTitlePanel1.Text = Me.UiTextBox1.Text
        ' The title is stored on every keystroke, so there is no separate save step.
        Me.dataset.title = UiTextBox1.Text
    End Sub

    Private Sub UC_Device_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UiTextBox0.Focus()
        UiSymbolButton3.Top = 0
        Call Linguister()
        ' This assignment raises SelectedIndexChanged, which writes the same value back into
        ' dataset.type.
        UiComboBox1.SelectedIndex = dataset.type
        UiComboBox2.SelectedIndex = dataset.dataType
    End Sub

    Private Sub UiSymbolButton3_Click_1(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), vbOKCancel + vbInformation, GetLangString(enum_LangStr.提示)) = vbOK Then

            ' The control is detached from its parent before disposing, so the parent's layout no
            ' longer holds it.
            Me.Parent.Controls.Remove(Me)
            Me.Dispose()
        End If
    End Sub

    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click
        ' The dialog reaches this control through ucd, so it must be set before ShowDialog.
        Frm_editDataSet.ucd = Me
        Frm_editDataSet.ShowDialog()
        Frm_editDataSet.Close()
    End Sub

    Private Sub UiComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UiComboBox1.SelectedIndexChanged
        dataset.type = UiComboBox1.SelectedIndex
    End Sub

    Private Sub UiComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UiComboBox2.SelectedIndexChanged
        dataset.dataType = UiComboBox2.SelectedIndex
    End Sub

    Private Sub Linguister()
        ' Any language other than the two Chinese variants falls through to English.
        If Language = _Language.简体中文 Then
            UiLabel1.Text = "名称"
            UiLabel2.Text = "数据库类型"
            UiLabel3.Text = "数据类型"
            UiLabel4.Text = "数据来源"
            uiSymbolButton1.Text = "编辑数据来源"
        ElseIf Language = _Language.繁体中文 Then
            UiLabel1.Text = "名稱"
            UiLabel2.Text = "數據庫類型"
            UiLabel3.Text = "數據類型"
            UiLabel4.Text = "數據來源"
            uiSymbolButton1.Text = "編輯數據來源"

        Else
            UiLabel1.Text = "Name"
            UiLabel2.Text = "Database"
            UiLabel3.Text = "Data Type"
            UiLabel4.Text = "Data"
            uiSymbolButton1.Text = "Edit Data"
        End If
    End Sub
End Class
