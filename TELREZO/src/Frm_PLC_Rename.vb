Public Class Frm_PLC_Rename
    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click
        ' Setting the result before closing lets the caller tell a cancel apart from a confirmed
        ' name.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Frm_PLC_Rename_Load(sender As Object, e As EventArgs) Handles Me.Load
        ''更新界面语言
        If Language = _Language.简体中文 Then
            Me.Text = "自定义名称"
            Me.Lbl_Name.Text = "自定义名称"
            Me.Btn_OK.Text = "确定"
            Me.Btn_Cancel.Text = "取消"
        ElseIf Language = _Language.繁体中文 Then
            Me.Text = "自定義名稱"
            Me.Lbl_Name.Text = "自定義名稱"
            Me.Btn_OK.Text = "確定"
            Me.Btn_Cancel.Text = "取消"
        Else
            Me.Text = "Custom name"
            Me.Lbl_Name.Text = "Custom name"
            Me.Btn_OK.Text = "OK"
            Me.Btn_Cancel.Text = "Cancel"
        End If
    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        ' Trim makes a whitespace-only entry such as "   " count as empty. Returning without
        ' setting DialogResult keeps the dialog open for another try.
        If Trim(txt_Name.Text) = "" Then
            MsgBox(GetLangString(enum_LangStr.名称不能为空), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
            txt_Name.Focus()
            Exit Sub
        End If
        ' With ShowDialog, assigning DialogResult closes the form and returns OK, so the caller
        ' can read txt_Name.
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
