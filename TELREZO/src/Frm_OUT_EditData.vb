''' <summary>
''' Edits the parameters of EditNode from index 2 onward as a list of UC_VarSelectDel rows in a flow
''' panel. Loading builds one row per parameter, the add button appends a row with type 无, and
''' clearing empties the panel after confirmation. Only the save button writes rows back to
''' EditNode, and closing without it discards changes.
''' </summary>
Public Class Frm_OUT_EditData

    Public EditNode As PLC_OUT_Node

    Private Sub Frm_LoopRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Parameters 0 and 1 are never shown or edited, so a node with two or fewer parameters
        ' opens with no rows.
        For i As Integer = 2 To EditNode.Parameters.Length - 1
            Dim c As New UC_VarSelectDel
            c.UC_VarSelect1.InitData()
            c.UC_VarSelect1.VarbType = EditNode.Parameters(i).type
            c.UC_VarSelect1.VarbValue = EditNode.Parameters(i).value
            UiFlowLayoutPanel1.Add(c)
        Next
    End Sub
    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click
        Dim c As New UC_VarSelectDel
        c.UC_VarSelect1.InitData()
        c.UC_VarSelect1.VarbType = Mod_Structs.CtxVarbTypes.无
        UiFlowLayoutPanel1.Add(c)
    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Me.Close()
    End Sub

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), MsgBoxStyle.Information + MsgBoxStyle.OkCancel,
          GetLangString(enum_LangStr.提示)) = MsgBoxResult.Ok Then
            ' This only empties the panel; EditNode keeps its parameters unless the form is then
            ' saved.
            UiFlowLayoutPanel1.Clear()
        End If
    End Sub
    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        ' Upper bound Count+1 keeps slots 0 and 1, and Preserve keeps their contents. For example,
        ' 3 rows give slots 0 to 4, with rows written from slot 2.
        ReDim Preserve EditNode.Parameters(UiFlowLayoutPanel1.FlowLayoutPanel.Controls.Count + 1)
        Dim i As Integer = 2
        For Each obj As Object In UiFlowLayoutPanel1.FlowLayoutPanel.Controls
            If TypeOf obj Is UC_VarSelectDel Then
                With CType(obj, UC_VarSelectDel)
                    EditNode.Parameters(i).type = .UC_VarSelect1.VarbType
                    EditNode.Parameters(i).value = .UC_VarSelect1.VarbValue
                End With
                i = i + 1
            End If
        Next
        Me.Close()
    End Sub

End Class
