''' <summary>
''' A user control that edits one module entry. Its name text box is mirrored into the title panel,
''' and an on/off switch enables or disables the panel and the icon. Buttons open modal settings
''' dialogs: each one is handed this control through its ucd field before ShowDialog and is closed
''' afterwards. The icon dialog instead reads and writes EditModule.icoId, so EditModule must be
''' assigned before the icon button or picture is clicked. Load sets the focus, pins the delete
''' button and applies the language captions.
''' </summary>
Public Class UC_Module

    ''' <summary>
    ''' Module record whose icoId the icon dialog reads and replaces; nothing in this control
    ''' assigns it.
    ''' </summary>
    Friend EditModule As _Module

    Private Sub UiTextBox1_TextChanged(sender As Object, e As EventArgs) Handles UiTextBox1.TextChanged
        Me.UiTitlePanel1.Text = UiTextBox1.Text

    End Sub

    Private Sub UC_Device_Load(sender As Object, e As EventArgs) Handles Me.Load
        UiTextBox0.Focus()
        ' Top = 0 keeps the delete button at the top edge of the control.
        UiSymbolButton3.Top = 0
        Linguister()
    End Sub

    Private Sub UiSwitch1_ValueChanged_1(sender As Object, value As Boolean) Handles UiSwitch1.ValueChanged
        ' Disabling PictureBox1 here also stops icon clicks from opening the icon dialog while the
        ' switch is off.
        If value = True Then
            Panel1.Enabled = True
            PictureBox1.Enabled = True
        Else
            Panel1.Enabled = False
            PictureBox1.Enabled = False
        End If
    End Sub

    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click
        ' The dialog's default instance gets a reference to this control before it is shown, then
        ' is closed once ShowDialog returns.
        Frm_Highlight.ucd = Me
        Frm_Highlight.ShowDialog()
        Frm_Highlight.Close()
    End Sub

    Private Sub UiSymbolButton3_Click_1(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        '删除
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, GetLangString(enum_LangStr.提示)) = MsgBoxResult.Ok Then
            ' Detaches this control from its parent's Controls; nothing here disposes it.
            Me.Parent.Controls.Remove(Me)
        End If
    End Sub

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton5.Click
        '显示模块图标
        Frm_SelectIco.icoId = EditModule.icoId
        If Frm_SelectIco.ShowDialog = Windows.Forms.DialogResult.OK Then
            EditModule.icoId = Frm_SelectIco.icoId
            PictureBox1.Image = Frm_SelectIco.selImage
        End If
        Frm_SelectIco.Close()
    End Sub

    Private Sub UiTitlePanel1_Click(sender As Object, e As EventArgs) Handles UiTitlePanel1.Click

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Reuses the icon button handler; that handler ignores its arguments, so passing Nothing
        ' is harmless.
        UiSymbolButton2_Click(Nothing, Nothing)
    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Frm_VarData.ucd = Me
        Frm_VarData.ShowDialog()
        Frm_VarData.Close()
    End Sub

    Private Sub UiSymbolButton2_Click_1(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        Frm_EditChart.ucd = Me
        Frm_EditChart.ShowDialog()
        Frm_EditChart.Close()
    End Sub

    Private Sub UiSymbolButton6_Click(sender As Object, e As EventArgs) Handles UiSymbolButton6.Click
        Frm_BindStatus.ucd = Me
        Frm_BindStatus.ShowDialog()
        Frm_BindStatus.Close()
    End Sub


    ''' <summary>
    ''' Any Language other than the two Chinese values falls through to the English captions.
    ''' </summary>
    Private Sub Linguister()
        If (Language = _Language.简体中文) Then
            UiSwitch1.ActiveText = "开"
            UiSwitch1.InActiveText = "关"
            UiLabel1.Text = "模块名称"
            UiSymbolButton4.Text = "数据设置"
            UiSymbolButton6.Text = "状态设置"
            uiSymbolButton1.Text = "表头设置"
            UiSymbolButton2.Text = "曲线设置"
            UiSymbolButton5.Text = "图标设置"
        ElseIf (Language = _Language.繁体中文) Then
            UiSwitch1.ActiveText = "開"
            UiSwitch1.InActiveText = "關"
            UiLabel1.Text = "模塊名稱"
            UiSymbolButton4.Text = "數據設置"
            UiSymbolButton6.Text = "狀態設置"
            uiSymbolButton1.Text = "表頭設置"
            UiSymbolButton2.Text = "曲線設置"
            UiSymbolButton5.Text = "圖標設置"
        Else
            UiSwitch1.ActiveText = "ON"
            UiSwitch1.InActiveText = "Off"
            UiLabel1.Text = "Name"
            UiSymbolButton4.Text = "Data"
            UiSymbolButton6.Text = "Status"
            uiSymbolButton1.Text = "Header"
            UiSymbolButton2.Text = "Curve"
            UiSymbolButton5.Text = "Icon"
        End If

    End Sub


End Class
