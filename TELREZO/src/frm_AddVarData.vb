''' <summary>
''' Dialog for adding a row to a caller-supplied grid, or editing one of its rows, where each row
''' holds a name, a unit and a computation picked from a selection dialog. Before showing the
''' dialog, the caller sets uidg, and for editing also sets editFlag and editRow. Load fills the
''' fields from the row's cells and Tag. OK writes the name, unit and an "[id]-title" label back to
''' the grid and stores the bound computation in the row's Tag. Cells are assumed to run id, name,
''' unit, label.
''' </summary>
Public Class Frm_AddVarData
    Inherits Sunny.UI.UIForm

    Public uidg As Sunny.UI.UIDataGridView
    Public editFlag As Boolean = False
    Public editRow As DataGridViewRow
    ''' <summary>
    ''' Computation bound to the row: read from editRow.Tag when editing, replaced by the selection
    ''' dialog, and written back to the row's Tag on OK.
    ''' </summary>
    Friend bindVarb As Mod_Structs._Computation
    Private Sub Frm_AddRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Linguister()
        UiComboBox1.Items.AddRange(Mod_ParaSet.CommUnit) '设置组合框的下拉列表

        If editFlag = False Then
            Me.Text = Mod_Language.GetLangString(Mod_Language.enum_LangStr.增加)
            Exit Sub
        End If

        Me.Text = Mod_Language.GetLangString(Mod_Language.enum_LangStr.修改)
        UiTextBox1.Text = editRow.Cells(1).Value
        UiComboBox1.Text = editRow.Cells(2).Value

        bindVarb = editRow.Tag
        ' An id of -1 marks a row with no computation bound, so the ID box stays empty and OK
        ' refuses to save until one is picked.
        If bindVarb.id <> -1 Then
            txtVarbID.Text = bindVarb.id
            txtVarbName.Text = bindVarb.title
        End If
    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Me.Close()
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        If txtVarbID.Text = "" Then
            MsgBox(Mod_Language.GetLangString(Mod_Language.enum_LangStr.请选择计算量), vbInformation, Mod_Language.GetLangString(Mod_Language.enum_LangStr.提示))
            Return
        End If

        Dim vName As String = "[" & txtVarbID.Text & "]-" & txtVarbName.Text

        If editFlag = False Then '增加
            ' The new id is one past the largest existing id, so ids 1, 4 and 2 give 5; AddRow's
            ' return value is then used as the row index for the Tag.
            Dim nId As Integer = GetMaxId() + 1
            nId = uidg.AddRow(nId, Trim(UiTextBox1.Text), UiComboBox1.Text, vName, Mod_Language.GetLangString(Mod_Language.enum_LangStr.编辑), Mod_Language.GetLangString(Mod_Language.enum_LangStr.删除))
            uidg.Rows(nId).Tag = bindVarb
        Else '修改
            editRow.Cells(1).Value = UiTextBox1.Text
            editRow.Cells(2).Value = UiComboBox1.Text
            editRow.Cells(3).Value = vName
            editRow.Tag = bindVarb
        End If
        Me.Close()
    End Sub

    Private Function GetMaxId() As Integer
        GetMaxId = 0
        For Each dgr As DataGridViewRow In uidg.Rows
            ' Val turns a blank or non-numeric cell into 0, so such rows never raise the maximum.
            If Val(dgr.Cells(0).Value) > GetMaxId Then
                GetMaxId = Val(dgr.Cells(0).Value)
            End If
        Next
    End Function

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        If Frm_SelectVariable.ShowDialog() = Windows.Forms.DialogResult.OK Then
            bindVarb = Frm_SelectVariable.selectVarb
            txtVarbID.Text = bindVarb.id
            txtVarbName.Text = bindVarb.title
        End If
        Frm_SelectVariable.Close() '窗体隐藏不会释放
    End Sub

    Private Sub Linguister()
        ' Any language other than the two Chinese variants falls back to English labels.
        If Mod_Language.Language = Mod_Language._Language.简体中文 Then
            UiLabel7.Text = "名称"
            UiLabel9.Text = "单位"
            UiLabel2.Text = "计算量"
            UiSymbolButton3.Text = "确定"
            UiSymbolButton4.Text = "取消"
        ElseIf Mod_Language.Language = Mod_Language._Language.繁体中文 Then
            UiLabel7.Text = "名稱"
            UiLabel9.Text = "單位"
            UiLabel2.Text = "計算量"
            UiSymbolButton3.Text = "確定"
            UiSymbolButton4.Text = "取消"
        Else
            UiLabel7.Text = "Name"
            UiLabel9.Text = "Unit"
            UiLabel2.Text = "Computation"
            UiSymbolButton3.Text = "OK"
            UiSymbolButton4.Text = "Cancel"
        End If
    End Sub
End Class
