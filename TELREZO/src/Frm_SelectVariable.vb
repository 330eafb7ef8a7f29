' Shows every computation in BigConfig.Computations in a grid and lets the user pick one, which is
' returned through selectVarb when the dialog ends with DialogResult.OK. Load fills one row per
' computation and stores the computation object in the row's Tag. The click, select and mouse
' handlers all read the computation back from that Tag. TipBindFlag, which the caller sets before
' showing the form, switches on binding mode: computations already bound to a device (deviceId >
' -1) are greyed out, deselected on mouse up and refused on select.
Imports TELREZO.Common


Public Class Frm_SelectVariable
    ''' <summary>
    ''' Set on every select attempt, even one that binding mode refuses, so read it only when the
    ''' dialog returned OK.
    ''' </summary>
    Friend selectVarb As _Computation
    ''' <summary>
    ''' Read both during Load and on select, so it must be set before the form is shown.
    ''' </summary>
    Public TipBindFlag As Boolean = False
    Private Sub Frm_LoopRequest_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call Linguister()
        ' With no computations, the grid stays empty and the select button does nothing.
        If BigConfig.Computations Is Nothing Then Exit Sub
        If BigConfig.Computations.Length <= 0 Then Exit Sub
        Dim deviceName As String
        Dim inTypeStr, outTypeStr As String
        Dim index As Integer
        For Each cp As _Computation In BigConfig.Computations
            inTypeStr = GetLangString(cp.inType, InputTypesStr)
            outTypeStr = GetLangString(cp.outType, OutputTypesStr)
            ' A deviceId of -1 means the computation is unbound, so the device column is left
            ' blank.
            If cp.deviceId = -1 Then
                deviceName = ""
            Else
                ' In binding mode, FrmMain.CurrentPageWriteValue is called once for each bound
                ' computation, before its device name is looked up.
                If TipBindFlag Then
                    FrmMain.CurrentPageWriteValue()
                End If
                deviceName = GetDeviceNameById(cp.deviceId)
            End If
            ' The value order must match the 20 column indices that Linguister titles. The
            ' function code appears only for protocolType 1 and the frame ID only for protocolType
            ' 2. The frame ID is left-padded to 8 hex digits, so frameId &H1A3 gives Hex "1A3",
            ' then "000000001A3", then Right 8 gives "000001A3".
            index = UiDataGridView1.AddRow(New Object() {cp.id, cp.title, cp.value, cp.unit, GetLangString(enum_LangStr.查看), deviceName, IIf(cp.protocolType = 1, GetLangString(cp.funcCode, FunctionCode_Str), ""), IIf(cp.protocolType = 2, Strings.Right("00000000" & Hex(cp.frameId), 8), ""), cp.inAddress, inTypeStr, cp.inStartBit, cp.inBitLength, cp.inRatio, cp.inOffset, cp.outAddress, outTypeStr, cp.outStartBit, cp.outBitLength, cp.outRatio, cp.outOffset})
            ' The Tag is the only link from a grid row back to its computation for the other
            ' handlers.
            UiDataGridView1.Rows(index).Tag = cp
            ' Rows whose options are Nothing or empty get a plain text box cell in column 4 in
            ' place of the column's own cell. Rows with options keep that cell and get a 9-point
            ' font.
            If cp.options Is Nothing Then
                SetCell(UiDataGridView1.Rows(index), 4, New DataGridViewTextBoxCell)
            Else
                If cp.options.Length = 0 Then
                    SetCell(UiDataGridView1.Rows(index), 4, New DataGridViewTextBoxCell)
                Else
                    UiDataGridView1.Rows(index).Cells(4).Style.Font = New Font("宋体", 9, GraphicsUnit.Point)
                End If
            End If
            ' Greys out bound rows so they stand apart from selectable ones in binding mode.
            If cp.deviceId > -1 Then
                UiDataGridView1.Rows(index).DefaultCellStyle.BackColor = Color.LightGray
            End If
        Next
    End Sub

    Private Sub UiDataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles UiDataGridView1.CellContentClick
        ' A click on the header row comes in with RowIndex -1.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex <> 4 Then Exit Sub
        Dim index As Integer
        Dim menus As New List(Of ToolStripMenuItem)
        Dim tsmItem As ToolStripMenuItem
        ' The shared menu is emptied on every click, so items from a previously clicked row do not
        ' pile up.
        UiContextMenuStrip1.Items.Clear()
        Dim cp As _Computation = CType(UiDataGridView1.Rows(e.RowIndex).Tag, _Computation)
        Dim OPs As _options() = cp.options
        If OPs IsNot Nothing Then
            Dim str1, str2 As String
            For index = 0 To OPs.Length - 1
                str1 = ""
                str2 = ""
                ' Label holds up to two strings. A missing one becomes blank, which gives items
                ' such as "07 On/(1)".
                If OPs(index).label IsNot Nothing Then
                    If OPs(index).label.Count > 0 Then str1 = OPs(index).label(0)
                    If OPs(index).label.Count > 1 Then str2 = OPs(index).label(1)
                End If
                ' The zero padding widens when there are more than 99 options. For example, value
                ' 7 becomes "007" in a list of 120 options but "07" in a list of 10.
                If OPs.Length > 99 Then
                    tsmItem = New ToolStripMenuItem(Format(OPs(index).value, "000") & " " & str1 & "/" & str2 & "(" & OPs(index).level & ")")
                    menus.Add(tsmItem)
                Else
                    tsmItem = New ToolStripMenuItem(Format(OPs(index).value, "00") & " " & str1 & "/" & str2 & "(" & OPs(index).level & ")")
                    menus.Add(tsmItem)
                End If
            Next
        End If
        If menus.Count > 0 Then
            UiContextMenuStrip1.Items.AddRange(menus.ToArray)
        Else
            ' A single placeholder item is shown when the computation has no options, so the menu
            ' never opens empty.
            UiContextMenuStrip1.Items.Add(GetLangString(enum_LangStr.字符串为空))
        End If
        ' Opens at the cursor's screen position, not relative to the grid.
        UiContextMenuStrip1.Show(System.Windows.Forms.Control.MousePosition.X, System.Windows.Forms.Control.MousePosition.Y)
    End Sub


    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        If UiDataGridView1.Rows.Count = 0 Then Exit Sub
        selectVarb = CType(UiDataGridView1.CurrentRow.Tag, _Computation)
        ' In binding mode, a bound computation is refused with a message and the form stays open.
        If TipBindFlag Then
            If selectVarb.deviceId > -1 Then
                MsgBox(GetLangString(enum_LangStr.不能选择已绑定的计算量), vbInformation, GetLangString(enum_LangStr.提示))
                Exit Sub
            End If
        End If
        ' Setting DialogResult tells the caller that selectVarb holds a valid choice.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Bound rows lose their highlight after a click, but ClearSelection leaves CurrentRow
    ''' unchanged, so the select button still reads that row.
    ''' </summary>
    Private Sub UiDataGridView1_MouseUp(sender As Object, e As MouseEventArgs) Handles UiDataGridView1.MouseUp
        If UiDataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim tmp As _Computation = CType(UiDataGridView1.CurrentRow.Tag, _Computation)
        If tmp.deviceId > -1 Then UiDataGridView1.ClearSelection()
    End Sub

    ''' <summary>
    ''' Closes without setting DialogResult to OK, so the caller ignores selectVarb.
    ''' </summary>
    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets the title, all 20 column headers and both button captions from Language. Any language
    ''' other than the two Chinese variants falls through to English. Header indices must stay
    ''' aligned with the value order in the Load handler's AddRow call.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.简体中文 Then
            Me.Text = "选择计算量"
            UiDataGridView1.Columns(0).HeaderText = "序号"
            UiDataGridView1.Columns(1).HeaderText = "名称"
            UiDataGridView1.Columns(2).HeaderText = "默认值"
            UiDataGridView1.Columns(3).HeaderText = "单位"
            UiDataGridView1.Columns(4).HeaderText = "字符列表"
            UiDataGridView1.Columns(5).HeaderText = "绑定设备"
            UiDataGridView1.Columns(6).HeaderText = "功能码"
            UiDataGridView1.Columns(7).HeaderText = "帧ID(0x)"
            UiDataGridView1.Columns(8).HeaderText = "输入地址"
            UiDataGridView1.Columns(9).HeaderText = "计算方法"
            UiDataGridView1.Columns(10).HeaderText = "起始位"
            UiDataGridView1.Columns(11).HeaderText = "位数"
            UiDataGridView1.Columns(12).HeaderText = "输入倍率"
            UiDataGridView1.Columns(13).HeaderText = "输入偏移量"
            UiDataGridView1.Columns(14).HeaderText = "输出地址"
            UiDataGridView1.Columns(15).HeaderText = "输出类型"
            UiDataGridView1.Columns(16).HeaderText = "起始位"
            UiDataGridView1.Columns(17).HeaderText = "位数"
            UiDataGridView1.Columns(18).HeaderText = "输出倍率"
            UiDataGridView1.Columns(19).HeaderText = "输出偏移量"
            UiSymbolButton3.Text = "选择"
            UiSymbolButton4.Text = "取消"
        ElseIf Language = _Language.繁体中文 Then
            Me.Text = "選擇計算量"
            UiDataGridView1.Columns(0).HeaderText = "序號"
            UiDataGridView1.Columns(1).HeaderText = "名稱"
            UiDataGridView1.Columns(2).HeaderText = "默認值"
            UiDataGridView1.Columns(3).HeaderText = "單位"
            UiDataGridView1.Columns(4).HeaderText = "字符列表"
            UiDataGridView1.Columns(5).HeaderText = "綁定設備"
            UiDataGridView1.Columns(6).HeaderText = "功能碼"
            UiDataGridView1.Columns(7).HeaderText = "幀ID(0x)"
            UiDataGridView1.Columns(8).HeaderText = "輸入地址"
            UiDataGridView1.Columns(9).HeaderText = "計算方法"
            UiDataGridView1.Columns(10).HeaderText = "起始位"
            UiDataGridView1.Columns(11).HeaderText = "位數"
            UiDataGridView1.Columns(12).HeaderText = "輸入倍率"
            UiDataGridView1.Columns(13).HeaderText = "輸入偏移量"
            UiDataGridView1.Columns(14).HeaderText = "輸出地址"
            UiDataGridView1.Columns(15).HeaderText = "輸出類型"
            UiDataGridView1.Columns(16).HeaderText = "起始位"
            UiDataGridView1.Columns(17).HeaderText = "位數"
            UiDataGridView1.Columns(18).HeaderText = "輸出倍率"
            UiDataGridView1.Columns(19).HeaderText = "輸出偏移量"
            UiSymbolButton3.Text = "選擇"
            UiSymbolButton4.Text = "取消"
        Else
            Me.Text = "Select Computation"
            UiDataGridView1.Columns(0).HeaderText = "ID"
            UiDataGridView1.Columns(1).HeaderText = "Name"
            UiDataGridView1.Columns(2).HeaderText = "Default value"
            UiDataGridView1.Columns(3).HeaderText = "Unit"
            UiDataGridView1.Columns(4).HeaderText = "String"
            UiDataGridView1.Columns(5).HeaderText = "Binding device"
            UiDataGridView1.Columns(6).HeaderText = "Function code"
            UiDataGridView1.Columns(7).HeaderText = "Frame ID(0x)"
            UiDataGridView1.Columns(8).HeaderText = "Input address"
            UiDataGridView1.Columns(9).HeaderText = "Compute"
            UiDataGridView1.Columns(10).HeaderText = "Start"
            UiDataGridView1.Columns(11).HeaderText = "Digit"
            UiDataGridView1.Columns(12).HeaderText = "Rate"
            UiDataGridView1.Columns(13).HeaderText = "Input offset"
            UiDataGridView1.Columns(14).HeaderText = "Output address"
            UiDataGridView1.Columns(15).HeaderText = "Output type"
            UiDataGridView1.Columns(16).HeaderText = "Start"
            UiDataGridView1.Columns(17).HeaderText = "Digit"
            UiDataGridView1.Columns(18).HeaderText = "Rate"
            UiDataGridView1.Columns(19).HeaderText = "Output offset"
            UiSymbolButton3.Text = "Select"
            UiSymbolButton4.Text = "Cancel"
        End If
    End Sub

    ''' <summary>
    ''' A double click anywhere, headers included, runs the same path as the select button. That
    ''' path ignores the event arguments and uses CurrentRow, so the binding-mode check still
    ''' applies.
    ''' </summary>
    Private Sub UiDataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles UiDataGridView1.CellDoubleClick
        Call UiSymbolButton3_Click(Nothing, Nothing)
    End Sub
End Class
