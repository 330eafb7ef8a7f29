' Edits an array of option entries (numeric value, Chinese and English labels, level) in a grid
' and writes them back when OK is pressed. Load copies `options` into the grid, and the OK handler
' rebuilds `options` from the grid. Both skip the grid's trailing new-entry row, so every count is
' `Rows.Count - 1`. `LoadFlag` keeps the row-numbering logic from overwriting loaded values.
' Numeric columns 0 and 3 get a keystroke filter through the editing control.
Imports Sunny.UI

Public Class Frm_EditVarStr
    ''' <summary>
    ''' Both input and output: the caller sets it before showing the form, and the OK handler
    ''' replaces it. Cancel leaves it as it was.
    ''' </summary>
    Friend options() As _options

    Private LoadFlag As Boolean = False
    Private Sub Frm_AddRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Linguister()
        UiDataGridView1.Rows(0).Height = 28
        If options Is Nothing Then
        Else
            Dim zh As String, en As String
            ' While set, RowsAdded leaves the value column alone, so loaded values keep their own
            ' numbers instead of being renumbered by position.
            LoadFlag = True
            For row As Integer = 0 To options.Length - 1
                zh = ""
                en = ""
                ' A missing label list, or one with fewer than two entries, shows blank
                ' Chinese/English cells.
                If options(row).label Is Nothing Then
                Else
                    If options(row).label.Count > 0 Then zh = options(row).label(0)
                    If options(row).label.Count > 1 Then en = options(row).label(1)
                End If

                UiDataGridView1.AddRow(options(row).value, zh, en, options(row).level, GetLangString(enum_LangStr.删除))
            Next
            LoadFlag = False
        End If
    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Me.Close()
    End Sub

    Private Sub UiDataGridView1_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles UiDataGridView1.RowsAdded
        ' Styles the Delete column red for every added row, including the new-entry row.
        UiDataGridView1.Rows(e.RowIndex).Cells(4).Style.Font = New Font("宋体", 9, GraphicsUnit.Point)
        UiDataGridView1.Rows(e.RowIndex).Cells(4).Style.ForeColor = Color.FromArgb(230, 80, 80)
        UiDataGridView1.Rows(e.RowIndex).Cells(4).Style.SelectionForeColor = Color.FromArgb(230, 80, 80)
        ' Adding row n means row n-1 has just become a real row. Outside of load it gets the
        ' 1-based number n, and it gets the Delete text. For example, committing the first row
        ' adds row 1, so row 0 gets value 1.
        If e.RowIndex > 0 Then
            If LoadFlag Then
            Else
                UiDataGridView1.Rows(e.RowIndex - 1).Cells(0).Value = e.RowIndex
            End If
            UiDataGridView1.Rows(e.RowIndex - 1).Cells(4).Value = GetLangString(enum_LangStr.删除)
        End If
    End Sub

    Private Sub UiDataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles UiDataGridView1.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 4 Then
            ' Only the new-entry row has no Delete text, so clicking it does nothing.
            If UiDataGridView1.Rows(e.RowIndex).Cells(4).Value = "" Then Exit Sub
            If MsgBox(GetLangString(enum_LangStr.确定删除吗), MsgBoxStyle.Information + vbOKCancel, GetLangString(enum_LangStr.提示)) = vbOK Then
                UiDataGridView1.Rows.RemoveAt(e.RowIndex)
                ' Renumbers the rows after the removed one, excluding the new-entry row. For
                ' example, with values 1,2,3 plus the new row, deleting index 1 leaves Count=3, so
                ' i runs 1..1 and sets that row to 2.
                For i As Integer = e.RowIndex To UiDataGridView1.Rows.Count - 2
                    UiDataGridView1.Rows(i).Cells(0).Value = i + 1
                Next
            End If

        End If
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        ' The size excludes the new-entry row. A grid holding only that row gives `ReDim options(0
        ' To -1)`, an empty array.
        ReDim options(0 To UiDataGridView1.Rows.Count - 1 - 1)
        For row As Integer = 0 To UiDataGridView1.Rows.Count - 1 - 1
            options(row).label = New List(Of String)
            ' `Val` reads the leading number of the cell text, so blank or non-numeric text
            ' becomes 0.
            options(row).value = Val(UiDataGridView1.Rows(row).Cells(0).Value)
            ' Label index 0 is the Chinese column and index 1 the English column, matching how
            ' load reads them.
            options(row).label.Add(IIf(UiDataGridView1.Rows(row).Cells(1).Value Is Nothing, "", UiDataGridView1.Rows(row).Cells(1).Value))
            options(row).label.Add(IIf(UiDataGridView1.Rows(row).Cells(2).Value Is Nothing, "", UiDataGridView1.Rows(row).Cells(2).Value))
            options(row).level = Val(UiDataGridView1.Rows(row).Cells(3).Value)
        Next
        Me.Close()
    End Sub

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), MsgBoxStyle.Information + vbOKCancel, GetLangString(enum_LangStr.提示)) = vbOK Then
            UiDataGridView1.Rows.Clear()
        End If
    End Sub


    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click
        ' Hands this grid to the default instance of Frm_AddVarStr, shows it modally, then closes
        ' it so the next use starts fresh.
        Frm_AddVarStr.uidg = UiDataGridView1
        Frm_AddVarStr.ShowDialog()
        Frm_AddVarStr.Close()
    End Sub

    Private Sub Linguister()
        ' Any language other than the two Chinese ones falls through to the English texts.
        If Language = _Language.简体中文 Then
            Me.Text = "修改字符串"
            uiSymbolButton1.Text = "批量添加"
            UiSymbolButton2.Text = "删除全部"
            UiDataGridView1.Columns(0).HeaderText = "值"
            UiDataGridView1.Columns(1).HeaderText = "中文"
            UiDataGridView1.Columns(2).HeaderText = "英文"
            UiDataGridView1.Columns(3).HeaderText = "级别"
            UiDataGridView1.Columns(4).HeaderText = "删除"
            UiSymbolButton3.Text = "确定"
            UiSymbolButton4.Text = "取消"

        ElseIf Language = _Language.繁体中文 Then
            Me.Text = "修改字符串"
            uiSymbolButton1.Text = "批量添加"
            UiSymbolButton2.Text = "刪除全部"
            UiDataGridView1.Columns(0).HeaderText = "值"
            UiDataGridView1.Columns(1).HeaderText = "中文"
            UiDataGridView1.Columns(2).HeaderText = "英文"
            UiDataGridView1.Columns(3).HeaderText = "級別"
            UiDataGridView1.Columns(4).HeaderText = "刪除"
            UiSymbolButton3.Text = "確定"
            UiSymbolButton4.Text = "取消"

        Else '_Language.英文

            Me.Text = "Modify String"
            uiSymbolButton1.Text = "Batch Add"
            UiSymbolButton2.Text = "Delete All"
            UiDataGridView1.Columns(0).HeaderText = "Value"
            UiDataGridView1.Columns(1).HeaderText = "Chinese"
            UiDataGridView1.Columns(2).HeaderText = "English"
            UiDataGridView1.Columns(3).HeaderText = "Level"
            UiDataGridView1.Columns(4).HeaderText = "Delete"
            UiSymbolButton3.Text = "OK"
            UiSymbolButton4.Text = "Cancel"
        End If

    End Sub
    Private Sub control_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Only the Value and Level columns are restricted to digits, '.' and backspace (Chr(8)).
        ' Other columns accept any key.
        If cellIndex = 0 Or cellIndex = 3 Then

            If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = Chr(8)) Then

                '当既不是数字,点,也不是退格键时

                e.Handled = True

            End If

        End If

    End Sub


#Region "处理数字和非数字"
    Private cellIndex As Integer
    Private Sub UiDataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles UiDataGridView1.CellMouseClick
        ' The column is also set again when editing starts, so keyboard moves are covered.
        Me.cellIndex = e.ColumnIndex
    End Sub

    Private Sub UiDataGridView1_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles UiDataGridView1.EditingControlShowing

        ' Reading the current cell here also covers edits reached by keyboard, which
        ' CellMouseClick would miss.
        Me.cellIndex = UiDataGridView1.CurrentCellAddress.X
        Dim ctrl As TextBox = TryCast(e.Control, TextBox)

        If ctrl IsNot Nothing Then

            ' The grid reuses its editing TextBox, so the handler is removed first. This keeps one
            ' handler attached instead of adding one per edit.
            RemoveHandler ctrl.KeyPress, AddressOf control_KeyPress
            AddHandler ctrl.KeyPress, AddressOf control_KeyPress             '把按键事件添加到正在编辑的单元格控件上

        End If
    End Sub

#End Region




End Class
