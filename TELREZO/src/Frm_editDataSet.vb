''' <summary>
''' Edits the list of data sources held by the dataset of the ucd field through a grid with one row
''' per source. On load, each source becomes a row; rows are then added, edited or deleted, with
''' Frm_AddDataVar opened modally for adding and editing. Only the OK handler writes the grid back
''' into the sources array, so Cancel leaves them unchanged. The caller must set ucd before the form
''' loads. Grid columns are: 0 computation id, 1 looked-up variable string, 2 title, 3 unit, 4 edit
''' link, 5 delete link.
''' </summary>
Public Class Frm_editDataSet
    Public ucd As UC_DataSet
    Private Sub Frm_LoopRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Linguister()

        ' When sources is Nothing the grid simply starts empty.
        If ucd.dataset.sources Is Nothing = False Then
            Dim index As Integer
            For Each item As _Source In ucd.dataset.sources
                Dim vn As String = ""
                ' Column 1 is display-only: the OK handler never reads it back and rebuilds
                ' sources from columns 0, 2 and 3.
                vn = GetVarIdStrById(item.computationId)
                index = index + 1
                UiDataGridView1.AddRow(item.computationId, vn, item.title, item.unit, GetLangString(enum_LangStr.编辑), GetLangString(enum_LangStr.删除))
            Next
        End If

    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        ' ReDim without Preserve discards the old array and sizes it to the row count, so three
        ' rows give indices 0 to 2, and an empty grid gives Count - 1 = -1, which makes an empty
        ' array.
        ReDim ucd.dataset.sources(UiDataGridView1.Rows.Count - 1)
        Dim index As Integer
        For Each dr As DataGridViewRow In UiDataGridView1.Rows

            ucd.dataset.sources(index).title = CType(dr.Cells(2).Value, String)
            ' Val reads the leading numeric part of the cell, so "12" gives 12 and non-numeric
            ' text gives 0.
            ucd.dataset.sources(index).computationId = CInt(Val(dr.Cells(0).Value))
            ucd.dataset.sources(index).unit = CType(dr.Cells(3).Value, String)
            index = index + 1
        Next
        Me.Close()
    End Sub

    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click
        ' Caps the list at five rows; editing an existing row is not limited.
        If UiDataGridView1.Rows.Count >= 5 Then
            MsgBox(GetLangString(enum_LangStr.最多添加5条数据), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
            Exit Sub
        End If
        ' The grid and editFlag are set on the default Frm_AddDataVar instance before it is shown
        ' modally.
        Frm_AddDataVar.editFlag = False
        Frm_AddDataVar.uidg = UiDataGridView1
        Frm_AddDataVar.ShowDialog()
        Frm_AddDataVar.Close()

    End Sub

    Private Sub UiDataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles UiDataGridView1.CellContentClick
        ' Header clicks report RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub


        ' Only the edit (4) and delete (5) columns react to clicks.
        If e.ColumnIndex = 4 Then
            Frm_AddDataVar.editFlag = True
            Frm_AddDataVar.editRow = UiDataGridView1.Rows(e.RowIndex)
            Frm_AddDataVar.uidg = UiDataGridView1
            Frm_AddDataVar.ShowDialog()
            Frm_AddDataVar.Close()
        ElseIf e.ColumnIndex = 5 Then
            If MsgBox(GetLangString(enum_LangStr.确定删除吗), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, GetLangString(enum_LangStr.提示)) = vbOK Then
                UiDataGridView1.Rows.RemoveAt(e.RowIndex)
            End If
        End If
    End Sub

    Private Sub UiDataGridView1_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles UiDataGridView1.RowsAdded
        ' RowsAdded fires for each AddRow, including those made during Load, so every row gets
        ' this styling.
        UiDataGridView1.Rows(e.RowIndex).Cells(4).Style.Font = New Font("宋体", 9, System.Drawing.GraphicsUnit.Point)
        UiDataGridView1.Rows(e.RowIndex).Cells(5).Style.Font = New Font("宋体", 9, System.Drawing.GraphicsUnit.Point)

        ' The delete cell stays red whether or not the row is selected.
        UiDataGridView1.Rows(e.RowIndex).Cells(5).Style.ForeColor = Color.FromArgb(230, 80, 80)
        UiDataGridView1.Rows(e.RowIndex).Cells(5).Style.SelectionForeColor = Color.FromArgb(230, 80, 80)
        UiDataGridView1.Rows(e.RowIndex).Cells(1).Style.Alignment = DataGridViewContentAlignment.MiddleLeft
    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Me.Close()
    End Sub

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, GetLangString(enum_LangStr.提示)) = vbOK Then
            ' Clearing only affects the grid; sources change only if OK is pressed afterwards.
            UiDataGridView1.Rows.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Sets captions by the current Language; column 0's header is never set here.
    ''' </summary>
    Private Sub Linguister()


        If Language = _Language.简体中文 Then
            Me.Text = "数据来源"
            uiSymbolButton1.Text = "添加数据"
            UiSymbolButton2.Text = "删除全部"
            UiDataGridView1.Columns(1).HeaderText = "计算量"
            UiDataGridView1.Columns(2).HeaderText = "名称"
            UiDataGridView1.Columns(3).HeaderText = "单位"
            UiDataGridView1.Columns(4).HeaderText = "编辑"
            UiDataGridView1.Columns(5).HeaderText = "删除"
            UiSymbolButton3.Text = "确定"
            UiSymbolButton4.Text = "取消"
        ElseIf Language = _Language.繁体中文 Then
            Me.Text = "數據來源"
            uiSymbolButton1.Text = "添加數據"
            UiSymbolButton2.Text = "刪除全部"
            UiDataGridView1.Columns(1).HeaderText = "計算量"
            UiDataGridView1.Columns(2).HeaderText = "名稱"
            UiDataGridView1.Columns(3).HeaderText = "單位"
            UiDataGridView1.Columns(4).HeaderText = "編輯"
            UiDataGridView1.Columns(5).HeaderText = "刪除"
            UiSymbolButton3.Text = "確定"
            UiSymbolButton4.Text = "取消"
        Else
            Me.Text = "Data"
            uiSymbolButton1.Text = "  Add"
            UiSymbolButton2.Text = "Delete All"
            UiDataGridView1.Columns(1).HeaderText = "Computation"
            UiDataGridView1.Columns(2).HeaderText = "Name"
            UiDataGridView1.Columns(3).HeaderText = "Unit"
            UiDataGridView1.Columns(4).HeaderText = "Edit"
            UiDataGridView1.Columns(5).HeaderText = "Delete"
            UiSymbolButton3.Text = "OK"
            UiSymbolButton4.Text = "Cancel"
        End If
    End Sub
End Class
