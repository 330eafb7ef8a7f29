''' <summary>
''' Lists the computations bound to one device in a grid and lets the user add, inspect, unbind or
''' unbind all of them. On load, each id in the device's computationIds is resolved to a
''' _Computation and shown as one row, with the object kept in the row's Tag. The add, unbind and
''' unbind-all actions change the grid and call UpdateComputation or UnBindComputationById at once.
''' The device's id array is only rebuilt from the grid's column 0 when the form closes. The ucd
''' field must be set before the form is shown, since both Load and Closed read ucd.device.
''' </summary>
Public Class Frm_VariableList
    Public ucd As UC_Device
    Private Sub Frm_LoopRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The caption is the localized bind label followed by the device title in square brackets.
        Me.Text = GetLangString(enum_LangStr.绑定) & "[" & ucd.device.title & "]"
        Linguister()
        Dim cp As _Computation
        If ucd.device.computationIds IsNot Nothing Then
            For Each id As Integer In ucd.device.computationIds
                cp = GetVarById(id)
                ' An id of -1 is treated as no match, so stale ids in the device list produce no
                ' row.
                If cp.id <> -1 Then
                    Dim inTypeStr As String = GetLangString(cp.inType, InputTypesStr)
                    Dim outTypeStr As String = GetLangString(cp.outType, OutputTypesStr)
                    ' Column order here must match the indexes used elsewhere: 0 id, 3 options
                    ' view, 5 frame id, 9 output type, 10 edit, 11 unbind. The function code is
                    ' shown only when protocolType is 1. The frame id is shown only when it is 2.
                    ' For frameId 0x1A3, Hex gives "1A3", padding gives "000000001A3", and Right 8
                    ' gives "000001A3".
                    Dim n As Integer = UiDataGridView1.AddRow(cp.id, "[" & cp.id & "]-" & cp.title, cp.value, GetLangString(enum_LangStr.查看),
                                                IIf(cp.protocolType = 1, GetLangString(cp.funcCode, FunctionCode_Str), ""),
                                                IIf(cp.protocolType = 2, Strings.Right("00000000" & Hex(cp.frameId), 8), ""),
                                                cp.inAddress, inTypeStr, cp.outAddress, outTypeStr,
                                                GetLangString(enum_LangStr.编辑),
                                                GetLangString(enum_LangStr.解绑))
                    ' The click handlers read the computation back from this Tag rather than
                    ' looking it up again.
                    UiDataGridView1.Rows(n).Tag = cp
                    ' With no options, or an empty options array, the view cell is swapped for a
                    ' plain text cell. Otherwise the column's own cell is kept and only its font
                    ' is set.
                    If cp.options Is Nothing Then
                        SetCell(UiDataGridView1.Rows(n), 3, New DataGridViewTextBoxCell)
                    Else
                        If cp.options.Length = 0 Then
                            SetCell(UiDataGridView1.Rows(n), 3, New DataGridViewTextBoxCell)
                        Else
                            UiDataGridView1.Rows(n).Cells(3).Style.Font = New Font("宋体", 9.0!, GraphicsUnit.Point)
                        End If
                    End If
                End If
            Next
        End If
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        Me.Close()
    End Sub

    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click
        ' The flag is set on the selection dialog's default instance before it is shown.
        Frm_SelectVariable.TipBindFlag = True
        If Frm_SelectVariable.ShowDialog() = DialogResult.OK Then
            Dim vs As _Computation
            vs = Frm_SelectVariable.selectVarb
            ' The chosen computation is tied to this device and saved before its row is added. Its
            ' id then enters the device list only through the Closed handler.
            vs.deviceId = ucd.device.id
            UpdateComputation(vs)
            Dim inTypeStr As String = GetLangString(vs.inType, InputTypesStr)
            Dim outTypeStr As String = GetLangString(vs.outType, OutputTypesStr)
            ' Builds the same row layout as the Load handler so column indexes stay consistent.
            Dim n As Integer = UiDataGridView1.AddRow(vs.id, "[" & vs.id & "]-" & vs.title, vs.value, GetLangString(enum_LangStr.查看),
                                                IIf(vs.protocolType = 1, GetLangString(vs.funcCode, FunctionCode_Str), ""),
                                                IIf(vs.protocolType = 2, Strings.Right("00000000" & Hex(vs.frameId), 8), ""),
                                                vs.inAddress, inTypeStr, vs.outAddress, outTypeStr,
                                                GetLangString(enum_LangStr.编辑),
                                                GetLangString(enum_LangStr.解绑))
            UiDataGridView1.Rows(n).Tag = vs
            If vs.options Is Nothing Then
                SetCell(UiDataGridView1.Rows(n), 3, New DataGridViewTextBoxCell)
            Else
                If vs.options.Length = 0 Then
                    SetCell(UiDataGridView1.Rows(n), 3, New DataGridViewTextBoxCell)
                Else
                    UiDataGridView1.Rows(n).Cells(3).Style.Font = New Font("宋体", 9.0!, GraphicsUnit.Point)
                End If
            End If
        End If
        ' The default dialog instance is closed whether the user confirmed or cancelled.
        Frm_SelectVariable.Close()
    End Sub

    Private Sub UiDataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles UiDataGridView1.CellContentClick
        Dim rowInd As Integer = e.RowIndex
        If rowInd < 0 Then Exit Sub

        ' Clicking the options cell builds a context menu with one entry per option and opens it
        ' at the mouse position.
        If e.ColumnIndex = 3 Then
            Dim toolMenu As New List(Of ToolStripMenuItem)
            UiContextMenuStrip1.Items.Clear()
            Dim vs As _Computation = UiDataGridView1.Rows(rowInd).Tag
            Dim options() As _options = vs.options
            If options IsNot Nothing Then
                For i As Integer = 0 To options.Length - 1
                    Dim str0 As String = ""
                    Dim str1 As String = ""
                    If options(i).label IsNot Nothing Then
                        ' Missing first or second labels become empty strings, so each entry still
                        ' has the form value label/label(level).
                        If options(i).label.Count > 0 Then str0 = options(i).label(0)
                        If options(i).label.Count > 1 Then str1 = options(i).label(1)
                    End If
                    ' Values get three digits when there are more than 99 options, otherwise two.
                    ' For example, value 5 among 3 options reads "05 A/B(1)".
                    If options.Length > 99 Then
                        Dim t As ToolStripMenuItem = New ToolStripMenuItem(Format(options(i).value, "000") & " " & str0 & "/" & str1 & "(" & options(i).level & ")")
                        toolMenu.Add(t)
                    Else
                        Dim t As ToolStripMenuItem = New ToolStripMenuItem(Format(options(i).value, "00") & " " & str0 & "/" & str1 & "(" & options(i).level & ")")
                        toolMenu.Add(t)
                    End If
                Next
            End If
            ' An empty menu would show nothing, so a single "empty string" item is added instead.
            If toolMenu.Count > 0 Then
                UiContextMenuStrip1.Items.AddRange(toolMenu.ToArray)
            Else
                UiContextMenuStrip1.Items.Add(GetLangString(enum_LangStr.字符串为空))
            End If

            UiContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
            Exit Sub
        End If

        If e.ColumnIndex = 9 Then
            Exit Sub
        End If

        ' Single unbind asks for confirmation, unbinds by the id in the row's Tag, then drops the
        ' row. The device id array catches up when the form closes.
        If e.ColumnIndex = 11 Then
            If MsgBox(GetLangString(enum_LangStr.确定解绑), vbInformation + vbOKCancel, GetLangString(enum_LangStr.提示)) = vbOK Then
                Dim varb As _Computation
                varb = UiDataGridView1.Rows(rowInd).Tag
                UnBindComputationById(varb.id)
                UiDataGridView1.Rows.RemoveAt(e.RowIndex)
            End If
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Fires once for each AddRow. Cell 11 is the unbind column, shown in red.
    ''' </summary>
    Private Sub UiDataGridView1_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles UiDataGridView1.RowsAdded
        UiDataGridView1.Rows(e.RowIndex).Cells(3).Style.Font = New Font("宋体", 9.0!, GraphicsUnit.Point)
        UiDataGridView1.Rows(e.RowIndex).Cells(9).Style.Font = New Font("宋体", 9.0!, GraphicsUnit.Point)
        UiDataGridView1.Rows(e.RowIndex).Cells(11).Style.Font = New Font("宋体", 9.0!, GraphicsUnit.Point)
        UiDataGridView1.Rows(e.RowIndex).Cells(11).Style.ForeColor = Color.FromArgb(230, 80, 80)
        UiDataGridView1.Rows(e.RowIndex).Cells(11).Style.SelectionForeColor = Color.FromArgb(230, 80, 80)
        UiDataGridView1.Rows(e.RowIndex).Cells(2).Style.Alignment = DataGridViewContentAlignment.MiddleLeft
    End Sub

    ''' <summary>
    ''' Unbind all asks once, unbinds each row's id read from column 0 via Val, and then clears the
    ''' grid.
    ''' </summary>
    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        If MsgBox(GetLangString(enum_LangStr.确定解绑), vbInformation + vbOKCancel, GetLangString(enum_LangStr.提示)) = vbOK Then
            ReDim ucd.device.computationIds(0)
            For Each row As DataGridViewRow In UiDataGridView1.Rows()
                UnBindComputationById(Val(row.Cells(0).Value))
            Next
            UiDataGridView1.Rows.Clear()
        End If
    End Sub

    Private Sub Frm_VariableList_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' The id array is resized to the row count, so with zero rows ReDim to -1 gives an empty
        ' array. With three rows it holds indexes 0 to 2, filled in grid order. The variable i
        ' starts at 0 by default.
        ReDim ucd.device.computationIds(UiDataGridView1.Rows.Count - 1)
        Dim i As Integer
        For Each row As DataGridViewRow In UiDataGridView1.Rows()
            ucd.device.computationIds(i) = Val(row.Cells(0).Value)
            i += 1
        Next
    End Sub
    ''' <summary>
    ''' Sets the button and column header texts for simplified Chinese, traditional Chinese, or
    ''' English for any other language. Column 0 keeps its designer header in every case.
    ''' </summary>
    Private Sub Linguister()
        Select Case Language
            Case _Language.简体中文
                uiSymbolButton1.Text = "添加绑定"
                UiSymbolButton2.Text = "全部解绑"
                UiDataGridView1.Columns(1).HeaderText = "计算量"
                UiDataGridView1.Columns(2).HeaderText = "默认值"
                UiDataGridView1.Columns(3).HeaderText = "字符列表"
                UiDataGridView1.Columns(4).HeaderText = "功能码"
                UiDataGridView1.Columns(5).HeaderText = "帧ID(0x)"
                UiDataGridView1.Columns(6).HeaderText = "输入地址"
                UiDataGridView1.Columns(7).HeaderText = "计算方法"
                UiDataGridView1.Columns(8).HeaderText = "输出地址"
                UiDataGridView1.Columns(9).HeaderText = "输出类型"
                UiDataGridView1.Columns(10).HeaderText = "编辑"
                UiDataGridView1.Columns(11).HeaderText = "解绑"
                UiSymbolButton3.Text = "确定"
            Case _Language.繁体中文
                uiSymbolButton1.Text = "添加綁定"
                UiSymbolButton2.Text = "全部解綁"
                UiDataGridView1.Columns(1).HeaderText = "計算量"
                UiDataGridView1.Columns(2).HeaderText = "默認值"
                UiDataGridView1.Columns(3).HeaderText = "字符列表"
                UiDataGridView1.Columns(4).HeaderText = "功能碼"
                UiDataGridView1.Columns(5).HeaderText = "幀ID(0x)"
                UiDataGridView1.Columns(6).HeaderText = "輸入地址"
                UiDataGridView1.Columns(7).HeaderText = "計算方法"
                UiDataGridView1.Columns(8).HeaderText = "輸出地址"
                UiDataGridView1.Columns(9).HeaderText = "輸出類型"
                UiDataGridView1.Columns(10).HeaderText = "編輯"
                UiDataGridView1.Columns(11).HeaderText = "解綁"
                UiSymbolButton3.Text = "確定"
            Case Else
                uiSymbolButton1.Text = "  Add"
                UiSymbolButton2.Text = "Unbind All"
                UiDataGridView1.Columns(1).HeaderText = "Computation"
                UiDataGridView1.Columns(2).HeaderText = "Value"
                UiDataGridView1.Columns(3).HeaderText = "String"
                UiDataGridView1.Columns(4).HeaderText = "Func. code"
                UiDataGridView1.Columns(5).HeaderText = "Frame ID(0x)"
                UiDataGridView1.Columns(6).HeaderText = "Input address"
                UiDataGridView1.Columns(7).HeaderText = "Compute"
                UiDataGridView1.Columns(8).HeaderText = "Output address"
                UiDataGridView1.Columns(9).HeaderText = "Output type"
                UiDataGridView1.Columns(10).HeaderText = "Edit"
                UiDataGridView1.Columns(11).HeaderText = "Unbind"
                UiSymbolButton3.Text = "OK"
        End Select
    End Sub

    Private Sub UiDataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles UiDataGridView1.CellMouseDoubleClick
        Dim rowInd As Integer = e.RowIndex
    End Sub

End Class
