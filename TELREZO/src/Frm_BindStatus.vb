''' <summary>
''' Dialog for editing the title and computation id of ucd.EditModule.status. On load it fills its
''' text boxes from that status and looks up the bound computation's name. The picker button fills
''' the ID and name boxes from Frm_SelectVariable. OK validates the inputs and writes them back into
''' the status; Cancel closes without writing anything. ucd must be assigned before the form is
''' shown.
''' </summary>
Public Class Frm_BindStatus
    ''' <summary>
    ''' Load and the OK handler both use ucd.EditModule.status with no null check.
    ''' </summary>
    Public ucd As UC_Module
    Private Sub Frm_AddRequest_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call Linguister() ' 多语言支持
        UiTextBox1.Text = ucd.EditModule.status.title
        Dim var As _Computation = Common.GetVarById(ucd.EditModule.status.computationId)
        ' An id of -1 means no computation was found, so both boxes stay empty and OK will ask for
        ' a selection.
        If var.id <> -1 Then
            txtVarbID.Text = var.id
            txtVarbName.Text = var.title
        End If
    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Me.Close()
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        If Trim(UiTextBox1.Text) = "" Then
            MsgBox(GetLangString(enum_LangStr.名称不能为空), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
            UiTextBox1.Focus()
            Exit Sub
        End If
        ' Only the ID box is checked, and it is filled only by Load or the picker.
        If txtVarbID.Text = "" Then
            MsgBox(GetLangString(enum_LangStr.请选择计算量), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
            Exit Sub
        End If
        ucd.EditModule.status.title = UiTextBox1.Text
        ' Val turns the ID text into a number, so "12" becomes 12.
        ucd.EditModule.status.computationId = Val(txtVarbID.Text)
        Me.Close()
    End Sub

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        ' The form's default instance is used, and it is closed whether or not a variable was
        ' chosen.
        If Frm_SelectVariable.ShowDialog = DialogResult.OK Then
            txtVarbID.Text = Frm_SelectVariable.selectVarb.id
            txtVarbName.Text = Frm_SelectVariable.selectVarb.title
        End If
        Frm_SelectVariable.Close()
    End Sub

    Private Sub Linguister()
        ' Any language other than the two Chinese options gets the English texts.
        Select Case Language
            Case _Language.简体中文
                Me.Text = "状态设置"
                UiLabel7.Text = "名称"
                UiLabel2.Text = "计算量"
                UiSymbolButton3.Text = "确定"
                UiSymbolButton4.Text = "取消"
            Case _Language.繁体中文
                Me.Text = "狀態設置"
                UiLabel7.Text = "名稱"
                UiLabel2.Text = "計算量"
                UiSymbolButton3.Text = "確定"
                UiSymbolButton4.Text = "取消"
            Case Else
                Me.Text = "Status Set"
                UiLabel7.Text = "Name"
                UiLabel2.Text = "Computation"
                UiSymbolButton3.Text = "OK"
                UiSymbolButton4.Text = "Cancel"
        End Select
    End Sub

End Class
