' Dialog that adds or edits one row in a grid handed over by the caller, pairing a computation (id
' and title) with a name and a unit. The caller sets uidg, editFlag and editRow before showing it.
' Edit mode prefills from editRow, and OK either appends a row or overwrites editRow in place.
Imports Sunny.UI
Public Class Frm_AddDataVar
    Public uidg As UIDataGridView
    Public editFlag As Boolean = False
    Public editRow As DataGridViewRow

    Private Sub Frm_AddRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Linguister()
        UiComboBox2.Items.AddRange(CommUnit)
        If editFlag = False Then
            Me.Text = GetLangString(enum_LangStr.增加)
            Exit Sub
        Else
            Me.Text = GetLangString(enum_LangStr.修改)
            ' The id in cell 0 goes through Val. If the lookup returns id -1, the computation
            ' boxes stay empty, but the name and unit are still filled.
            Dim vaa As _Computation = GetVarById(Val(editRow.Cells.Item(0).Value))
            If vaa.id <> -1 Then
                txtVarbID.Text = vaa.id
                txtVarbName.Text = vaa.title
            End If
            txtName.Text = editRow.Cells.Item(2).Value
            UiComboBox2.Text = editRow.Cells.Item(3).Value
        End If

    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Me.Close()
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        ' Only the computation id is required. The name and unit may be empty.
        If txtVarbID.Text = "" Then
            MsgBox(GetLangString(enum_LangStr.计算量不能为空), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
            Exit Sub
        End If
        If editFlag = False Then
            ' Column 1 shows "[id]-title". For example, id 5 with title Flow becomes "[5]-Flow".
            ' The last two cells get the localized Edit and Delete labels.
            uidg.AddRow(Val(txtVarbID.Text), "[" & txtVarbID.Text & "]-" & txtVarbName.Text, txtName.Text, UiComboBox2.Text, GetLangString(enum_LangStr.编辑), GetLangString(enum_LangStr.删除))
        Else
            ' Edit mode rewrites only the first four cells and leaves the Edit and Delete cells
            ' untouched.
            editRow.Cells.Item(0).Value = Val(txtVarbID.Text)
            editRow.Cells.Item(1).Value = "[" & txtVarbID.Text & "]-" & txtVarbName.Text
            editRow.Cells.Item(2).Value = txtName.Text
            editRow.Cells.Item(3).Value = UiComboBox2.Text
        End If

        Me.Close()
    End Sub

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        If Frm_SelectVariable.ShowDialog() = DialogResult.OK Then
            txtVarbID.Text = Frm_SelectVariable.selectVarb.id
            txtVarbName.Text = Frm_SelectVariable.selectVarb.title
        End If
        ' Closing runs whatever the result, so a cancelled pick keeps the current computation.
        Frm_SelectVariable.Close()
    End Sub

    Private Sub Linguister()
        ' Any language other than the two Chinese ones falls back to English.
        If Language = _Language.简体中文 Then
            UiLabel2.Text = "计算量"
            UiLabel9.Text = "单位"
            UiLabel7.Text = "名称"
            UiSymbolButton3.Text = "确定"
            UiSymbolButton4.Text = "取消"
        ElseIf Language = _Language.繁体中文 Then
            UiLabel2.Text = "计算量"
            UiLabel9.Text = "单位"
            UiLabel7.Text = "名稱"
            UiSymbolButton3.Text = "确定"
            UiSymbolButton4.Text = "取消"
        Else
            UiLabel2.Text = "Computation"
            UiLabel9.Text = "Unit"
            UiLabel7.Text = "Name"
            UiSymbolButton3.Text = "OK"
            UiSymbolButton4.Text = "Cancel"
        End If
    End Sub


End Class
