' Shows a device's loop requests in a grid and lets the user add, edit and delete them before
' writing them back. Each grid row keeps its `_LoopRequest` struct in the row's `Tag`, so the grid
' is the working copy while the form is open. Adding and editing go through the `Frm_AddRequest`
' default instance, which receives `editFlag`, `editRow` and `uidg` before `ShowDialog`. Only the
' OK button copies the rows back into `ucd.device.loopRequest`; Cancel and closing leave the
' device array as it was.
Imports System.ComponentModel

Public Class Frm_LoopRequest

    ''' <summary>
    ''' Must be set by the caller before the form loads, because `Load` reads
    ''' `ucd.device.loopRequest` right away.
    ''' </summary>
    Public ucd As UC_Device
    Private Sub Frm_LoopRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Linguister()
        Dim i As Integer
        If ucd.device.loopRequest IsNot Nothing Then
            ' A Nothing array adds no rows, so a device without requests opens with an empty grid.
            For Each lr As Mod_Structs._LoopRequest In ucd.device.loopRequest
                ' `AddRow` returns the new row's index, which is then used to attach the struct.
                ' Columns 7 and 8 hold the localized edit and delete texts that act as clickable
                ' cells.
                i = UiDataGridView1.AddRow(lr.id, ComType(lr.type), lr.functionCode, lr.startOffset, lr.numberOfRegisters, lr.interval, lr.timeout, GetLangString(enum_LangStr.编辑), GetLangString(enum_LangStr.删除))
                UiDataGridView1.Rows(i).Tag = lr
            Next
        End If
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        ' Sorting by column 0 (the id) puts the rows in ascending id order before the array is
        ' rebuilt.
        UiDataGridView1.Sort(UiDataGridView1.Columns(0), ComponentModel.ListSortDirection.Ascending) '排序
        ' With zero rows the upper bound is -1, which gives an empty array rather than Nothing.
        ReDim ucd.device.loopRequest(UiDataGridView1.Rows.Count - 1)
        Dim i As Integer
        For Each dr As DataGridViewRow In UiDataGridView1.Rows
            ' Every row's `Tag` must hold a `_LoopRequest`, since the unboxing here reads it for
            ' each row.
            ucd.device.loopRequest(i) = CType(dr.Tag, Mod_Structs._LoopRequest)
            i += 1
        Next
        Close()
    End Sub

    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click
        ' These fields must be set before `ShowDialog`, because the add form reads them from its
        ' shared default instance.
        Frm_AddRequest.editFlag = False '设置标志位为新建
        Frm_AddRequest.uidg = UiDataGridView1
        Frm_AddRequest.ShowDialog()
        Frm_AddRequest.Close()
    End Sub

    Private Sub UiDataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles UiDataGridView1.CellContentClick
        ' A `RowIndex` of -1 means the header was clicked, so nothing happens.
        If e.RowIndex >= 0 Then
            ' Column 7 is the edit cell and column 8 is the delete cell, matching the headers set
            ' in `Linguister`.
            If e.ColumnIndex = 7 Then
                Frm_AddRequest.editFlag = True '设置标志位为编辑
                Frm_AddRequest.editRow = UiDataGridView1.Rows(e.RowIndex) 'Datagridview 控件中的 Selected Row
                Frm_AddRequest.uidg = UiDataGridView1
                Frm_AddRequest.ShowDialog()
                Frm_AddRequest.Close()
            End If
            If e.ColumnIndex = 8 Then


                If MsgBox(GetLangString(enum_LangStr.确定删除吗), CType(vbInformation + vbOKCancel, MsgBoxStyle), GetLangString(enum_LangStr.提示)) = vbOK Then
                    ' This removes the row only from the grid, and the device array changes only
                    ' when OK rebuilds it.
                    UiDataGridView1.Rows.RemoveAt(e.RowIndex)
                End If

            End If
        End If
    End Sub

    Private Sub UiDataGridView1_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles UiDataGridView1.RowsAdded
        ' Styles the edit and delete cells of the row at `e.RowIndex` whenever a row is added,
        ' whether by `Load` or by the add form.
        UiDataGridView1.Rows(e.RowIndex).Cells(7).Style.Font = New Font("宋体", 9, GraphicsUnit.Point)
        UiDataGridView1.Rows(e.RowIndex).Cells(8).Style.Font = New Font("宋体", 9, GraphicsUnit.Point)

        UiDataGridView1.Rows(e.RowIndex).Cells(8).Style.ForeColor = Color.FromArgb(230, 80, 80)
        UiDataGridView1.Rows(e.RowIndex).Cells(8).Style.SelectionForeColor = Color.FromArgb(230, 80, 80)

    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        ' Closes the form without copying the grid back into the device.
        Close()
    End Sub

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), CType(vbInformation + vbOKCancel, MsgBoxStyle), GetLangString(enum_LangStr.提示)) = vbOK Then
            ' Clears only the grid, so an empty list reaches the device only if OK is pressed
            ' afterwards.
            UiDataGridView1.Rows.Clear()
        End If
    End Sub
    Private Sub Linguister()
        ' Any language other than the two Chinese variants falls back to the English texts.
        ' Columns 5 and 6 are shown in units of 100 ms.
        If Language = _Language.简体中文 Then
            uiSymbolButton1.Text = "添加报文"
            UiSymbolButton2.Text = "删除全部"
            Me.Text = "报文设置"

            UiDataGridView1.Columns(0).HeaderText = "序号"
            UiDataGridView1.Columns(1).HeaderText = "类型"
            UiDataGridView1.Columns(2).HeaderText = "功能码"
            UiDataGridView1.Columns(3).HeaderText = "寄存器地址"
            UiDataGridView1.Columns(4).HeaderText = "寄存器个数"
            UiDataGridView1.Columns(5).HeaderText = "轮询间隔(x100ms)"
            UiDataGridView1.Columns(6).HeaderText = "超时间隔(x100ms)"
            UiDataGridView1.Columns(7).HeaderText = "编辑"
            UiDataGridView1.Columns(8).HeaderText = "删除"

            UiSymbolButton3.Text = "确定"
            UiSymbolButton4.Text = "取消"
        ElseIf Language = _Language.繁体中文 Then
            uiSymbolButton1.Text = "添加報文"
            UiSymbolButton2.Text = "刪除全部"
            Me.Text = "報文設置"

            UiDataGridView1.Columns(0).HeaderText = "序號"
            UiDataGridView1.Columns(1).HeaderText = "類型"
            UiDataGridView1.Columns(2).HeaderText = "功能碼"
            UiDataGridView1.Columns(3).HeaderText = "寄存器地址"
            UiDataGridView1.Columns(4).HeaderText = "寄存器個數"
            UiDataGridView1.Columns(5).HeaderText = "輪詢間隔(x100ms)"
            UiDataGridView1.Columns(6).HeaderText = "超時間隔(x100ms)"
            UiDataGridView1.Columns(7).HeaderText = "編輯"
            UiDataGridView1.Columns(8).HeaderText = "刪除"

            UiSymbolButton3.Text = "確定"
            UiSymbolButton4.Text = "取消"
        Else
            uiSymbolButton1.Text = "  " & "Add"
            UiSymbolButton2.Text = "Delete All"
            Me.Text = "Message"

            UiDataGridView1.Columns(0).HeaderText = "ID"
            UiDataGridView1.Columns(1).HeaderText = "Type"
            UiDataGridView1.Columns(2).HeaderText = "Function code"
            UiDataGridView1.Columns(3).HeaderText = "Address"
            UiDataGridView1.Columns(4).HeaderText = "Digit"
            UiDataGridView1.Columns(5).HeaderText = "Polling(x100ms)"
            UiDataGridView1.Columns(6).HeaderText = "Overtime(x100ms)"
            UiDataGridView1.Columns(7).HeaderText = "Edit"
            UiDataGridView1.Columns(8).HeaderText = "Delete"

            UiSymbolButton3.Text = "OK"
            UiSymbolButton4.Text = "Cancel"
        End If
    End Sub

    Private Sub UiDataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles UiDataGridView1.CellMouseDoubleClick
        ' A double click on any cell of a data row opens the same edit path as the column 7 cell.
        If e.RowIndex >= 0 Then

            Frm_AddRequest.editFlag = True '设置标志位为编辑
            Frm_AddRequest.editRow = UiDataGridView1.Rows(e.RowIndex) 'Datagridview 控件中的 Selected Row
            Frm_AddRequest.uidg = UiDataGridView1
            Frm_AddRequest.ShowDialog()
            Frm_AddRequest.Close()

        End If


    End Sub


End Class
