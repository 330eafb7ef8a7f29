' Edits the data entries held in ucd.EditModule.section1 through a grid, one row per entry with
' columns for id, name, unit, linked computation and edit and delete links. Load copies the
' entries into rows and keeps each row's computation in its Tag, add and delete buttons change
' only the grid, and the confirm button writes the grid back over section1 before closing. Cancel
' closes without writing back, so section1 is unchanged.
Imports System.ComponentModel

Public Class Frm_VarData
    ''' <summary>
    ''' Must be assigned before the form loads, because the Load handler reads ucd.EditModule at
    ''' once.
    ''' </summary>
    Public ucd As UC_Module
    Private Sub Frm_LoopRequest_Load(sender As Object, e As EventArgs) Handles Me.Load
        Linguister()

        If ucd.EditModule.section1 IsNot Nothing Then
            For Each sub_ In ucd.EditModule.section1
                Dim computation As _Computation
                Dim s As String = ""
                ' A computation whose id is -1 leaves the text cell blank, but it is still stored
                ' in the Tag, so confirming writes -1 back as that entry's computationId.
                computation = GetVarById(sub_.computationId)
                If computation.id <> -1 Then
                    s = "[" & computation.id & "] - " & computation.title
                End If
                ' AddRow returns the new row's index, which is used to attach the computation to
                ' that row.
                Dim n As Integer = Me.UiDataGridView1.AddRow(sub_.id, sub_.title, sub_.unit, s, GetLangString(enum_LangStr.编辑), GetLangString(enum_LangStr.删除))
                Me.UiDataGridView1.Rows(n).Tag = computation
            Next
        End If
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        ' Rows are sorted by id first, so section1 is rebuilt in ascending id order whatever order
        ' the rows were added in.
        Me.UiDataGridView1.Sort(Me.UiDataGridView1.Columns(0), ListSortDirection.Ascending)
        ' ReDim without Preserve replaces the array, so deleted rows drop out; with no rows the
        ' bound is -1, giving an empty array.
        ReDim ucd.EditModule.section1(UiDataGridView1.Rows.Count - 1)
        Dim n As Integer
        For Each r As DataGridViewRow In Me.UiDataGridView1.Rows
            ucd.EditModule.section1(n).id = CInt(r.Cells(0).Value)
            ucd.EditModule.section1(n).title = CStr(r.Cells(1).Value)
            ucd.EditModule.section1(n).unit = CStr(r.Cells(2).Value)
            ' The computation id comes from the row Tag set at load or add time, not from the
            ' displayed text in column 3.
            ucd.EditModule.section1(n).computationId = CType(r.Tag, _Computation).id
            n += 1
        Next

        Me.Close()
    End Sub

    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click
        If My.Forms.Frm_SelectVariable.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The selection is read before the dialog is closed below, which happens whatever
            ' result it returned.
            Dim computation As _Computation = My.Forms.Frm_SelectVariable.selectVarb
            ' New ids are one above the current largest, e.g. rows 3, 7, 5 give 8; an empty grid
            ' gives 1, and deleting the top row lets its id be reused.
            Dim id As Integer = GetMaxId() + 1
            id = Me.UiDataGridView1.AddRow(id, "", "", "[" & computation.id & "]-" & computation.title, GetLangString(enum_LangStr.编辑), GetLangString(enum_LangStr.删除))
            ' The variable holding the id is reused for the row index returned by AddRow.
            Me.UiDataGridView1.Rows(id).Tag = computation
        End If
        My.Forms.Frm_SelectVariable.Close()
    End Sub
    Private Function GetMaxId() As Integer
        Dim m As Integer = 0
        For Each r As DataGridViewRow In Me.UiDataGridView1.Rows
            ' Val turns a blank or non-numeric cell into 0, so such cells never raise the maximum.
            If Val(r.Cells(0).Value) > m Then m = CInt(Val(r.Cells(0).Value))
        Next
        Return m
    End Function

    Private Sub UiDataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles UiDataGridView1.CellContentClick
        ' Clicks on the header row have index -1 and are ignored.
        If e.RowIndex < 0 Then Return
        Select Case e.ColumnIndex
            Case 4

            Case 5
                ' Only the grid row is removed; section1 changes only when the confirm button
                ' rebuilds it.
                If MsgBox(GetLangString(enum_LangStr.确定删除吗), vbOKCancel + vbInformation, GetLangString(enum_LangStr.提示)) = vbOK Then
                    Me.UiDataGridView1.Rows.RemoveAt(e.RowIndex)
                End If
        End Select
    End Sub

    Private Sub UiDataGridView1_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles UiDataGridView1.RowsAdded
        ' Styling is done per added row, so rows from Load and from the add button look the same.
        Me.UiDataGridView1.Rows(e.RowIndex).Cells(4).Style.Font = New Font("宋体", 9, GraphicsUnit.Point)

        Me.UiDataGridView1.Rows(e.RowIndex).Cells(5).Style.Font = New Font("宋体", 9, GraphicsUnit.Point)
        Me.UiDataGridView1.Rows(e.RowIndex).Cells(5).Style.ForeColor = Color.FromArgb(230, 80, 80)
        Me.UiDataGridView1.Rows(e.RowIndex).Cells(5).Style.SelectionForeColor = Color.FromArgb(230, 80, 80)

        Me.UiDataGridView1.Rows(e.RowIndex).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleLeft
    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Me.Close()
    End Sub

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), vbOKCancel + vbInformation, GetLangString(enum_LangStr.提示)) = vbOK Then
            ' Clearing the grid and then confirming leaves section1 as an empty array.
            Me.UiDataGridView1.Rows.Clear()
        End If
    End Sub

    Private Sub Linguister()
        ' Column indices set here match those read by the load, confirm and click handlers; any
        ' language not listed falls back to English.
        Select Case Language
            Case _Language.简体中文
                Me.Text = "数据设置"
                Me.uiSymbolButton1.Text = "添加数据"
                Me.UiSymbolButton2.Text = "删除全部"

                Me.UiDataGridView1.Columns(0).HeaderText = "序号"
                Me.UiDataGridView1.Columns(1).HeaderText = "名称"
                Me.UiDataGridView1.Columns(2).HeaderText = "单位"
                Me.UiDataGridView1.Columns(3).HeaderText = "计算量"
                Me.UiDataGridView1.Columns(4).HeaderText = "编辑"
                Me.UiDataGridView1.Columns(5).HeaderText = "删除"
                Me.UiSymbolButton3.Text = "确定"
                Me.UiSymbolButton4.Text = "取消"
            Case _Language.繁体中文
                Me.Text = "數據設置"
                Me.uiSymbolButton1.Text = "添加數據"
                Me.UiSymbolButton2.Text = "刪除全部"

                Me.UiDataGridView1.Columns(0).HeaderText = "序號"
                Me.UiDataGridView1.Columns(1).HeaderText = "名稱"
                Me.UiDataGridView1.Columns(2).HeaderText = "單位"
                Me.UiDataGridView1.Columns(3).HeaderText = "計算量"
                Me.UiDataGridView1.Columns(4).HeaderText = "編輯"
                Me.UiDataGridView1.Columns(5).HeaderText = "刪除"
                Me.UiSymbolButton3.Text = "確定"
                Me.UiSymbolButton4.Text = "取消"
            Case Else
                Me.Text = "Data Settings"
                Me.uiSymbolButton1.Text = "  Add"
                Me.UiSymbolButton2.Text = "Delete All"

                Me.UiDataGridView1.Columns(0).HeaderText = "ID"
                Me.UiDataGridView1.Columns(1).HeaderText = "Name"
                Me.UiDataGridView1.Columns(2).HeaderText = "Unit"
                Me.UiDataGridView1.Columns(3).HeaderText = "Computation"
                Me.UiDataGridView1.Columns(4).HeaderText = "Edit"
                Me.UiDataGridView1.Columns(5).HeaderText = "Delete"
                Me.UiSymbolButton3.Text = "OK"
                Me.UiSymbolButton4.Text = "Cancel"
        End Select
    End Sub


End Class
