' One variable row in an editor list: the edit button opens Frm_Variable modally for this row, the
' delete icon removes the row after confirmation, and the other click handlers clear the current
' node selection. The row being edited reaches the dialog through the shared CurrentVar field
' rather than a parameter.
Imports System.CodeDom.Compiler
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar

Public Class PLC_Variable
    Public Shared CurrentVar As PLC_Variable
    Friend parameters(2) As _PlcParameter
    Public VarOperate As Variable_Operator
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SetCurrentNodeNothing()
        ' Set before ShowDialog so the dialog can see which row is being edited.
        PLC_Variable.CurrentVar = Me
        Frm_Variable.ShowDialog()
        Frm_Variable.Close()
    End Sub

    Private Sub PLC_Variable_Click(sender As Object, e As EventArgs) Handles Me.Click
        SetCurrentNodeNothing()
    End Sub

    Private Sub Pic1_Click_1(sender As Object, e As EventArgs) Handles Pic1.Click
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), MsgBoxStyle.OkCancel + MsgBoxStyle.Question + MsgBoxStyle.Critical, GetLangString(enum_LangStr.警告)) <> MsgBoxResult.Ok Then
            Exit Sub
        End If
        ' The row is detached from its container here, then disposed.
        Me.Parent.Controls.Remove(Me)
        SetCurrentNodeNothing()
        Me.Dispose()
    End Sub

    Private Sub Pic3_Click(sender As Object, e As EventArgs)
        SetCurrentNodeNothing()
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)
        SetCurrentNodeNothing()
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        SetCurrentNodeNothing()
    End Sub

    Private Sub PLC_Variable_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the two Chinese languages relabel the button; any other language keeps the designer
        ' text.
        If Language = _Language.简体中文 Then
            Button1.Text = "编辑"
        ElseIf Language = _Language.繁体中文 Then
            Button1.Text = "編輯"
        End If
    End Sub
End Class
