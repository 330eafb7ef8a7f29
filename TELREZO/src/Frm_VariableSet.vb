' Edits the list of computed variables held in BigConfig.Computations through a grid, with one row
' per entry and the entry itself kept in the row's Tag. Each time the form becomes visible,
' Linguister relabels the controls for the current language and ReadValue rebuilds the grid from
' the configuration. When the Finalize handler runs, WriteValue copies the Tags back in ascending
' order of column 0, unless the last load failed. Adding and editing go through the
' Frm_AddVariable dialog, which is handed the grid and, for edits, the row; deleting is refused
' for any entry bound to a device. CSV import checks every row, replaces the configuration and
' every device's computation id list in one step, then reloads the grid; CSV export writes the
' Tags out in the same field order the import reads.
Imports System.IO
Imports Sunny.UI

Public Class Frm_VariableSet
    Implements BaseFrm

    ''' <summary>
    ''' Set by ReadValue when building the grid throws. WriteValue checks it, so a half-filled grid
    ''' is not copied over BigConfig.Computations.
    ''' </summary>
    Private loadFailed As Boolean

    Private Sub Frm_PortSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Runs on every show, so the captions follow the current language and the grid is rebuilt from
    ''' BigConfig each time. Grid rows that were not written back by WriteValue are discarded here.
    ''' </summary>
    Private Sub Frm_PortSet_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then                           '如果窗体子类可见，则开启定时器
            Call Linguister()
            ReadValue()
        End If
    End Sub

    ''' <summary>
    ''' 窗体被销毁前调用这个函数
    ''' 可用于保存信息
    ''' </summary>
    Private Sub Frm_PortSet_Finalize(sender As Object, e As EventArgs) Handles MyBase.Finalize
        ' Grid contents are written back into the configuration only while the shared
        ' SystemCloseFlag is False.
        If SystemCloseFlag = False Then
            Call WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Opens the dialog in add mode: editFlag False means no row is being edited, and the dialog is
    ''' given the grid rather than a row.
    ''' </summary>
    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click
        Frm_AddVariable.editFlag = False                        '指示是添加计算量
        Frm_AddVariable.uidg = UiDataGridView1                  '传送表格
        Frm_AddVariable.ShowDialog()
        ' ShowDialog blocks until the dialog is dismissed; Close on the default instance runs
        ' afterwards.
        Frm_AddVariable.Close()
    End Sub

    ''' <summary>
    ''' 写入界面参数
    ''' </summary>
    Public Sub ReadValue() Implements BaseFrm.ReadValue
        ' Reset first, so a successful reload clears an earlier failure and allows WriteValue
        ' again.
        loadFailed = False
        Try
            ' Clearing first makes each call a full rebuild rather than an append. When
            ' Computations is Nothing, the grid is simply left empty.
            UiDataGridView1.Rows.Clear()
            If BigConfig.Computations Is Nothing Then
                Exit Sub
            Else
                If BigConfig.Computations.Length > 0 Then
                    Dim index As Integer
                    For Each tmpcomp As _Computation In BigConfig.Computations
                        ' Values are listed in column order 0 to 28. Column 4 holds the 查看 text
                        ' for the options list, and columns 27 and 28 hold the edit and delete
                        ' texts that CellContentClick reacts to. The function code is shown only
                        ' for protocolType 1 and the frame ID only for protocolType 2. The frame
                        ' ID is padded to eight hex digits by Right("00000000" & Hex(frameId), 8),
                        ' so 0x1A3 becomes "000001A3".
                        index = UiDataGridView1.AddRow({tmpcomp.id,
                                                                tmpcomp.title,
                                                                tmpcomp.value,
                                                                tmpcomp.unit,
                                                                GetLangString(enum_LangStr.查看),
                                                                IIf(tmpcomp.deviceId = -1, "", GetDeviceNameById(tmpcomp.deviceId)),
                                                                GetLangString(tmpcomp.protocolType, protoTypeStr),
                                                                IIf(tmpcomp.protocolType = 1, GetLangString(tmpcomp.funcCode, FunctionCode_Str), ""),
                                                                IIf(tmpcomp.protocolType = 2, Microsoft.VisualBasic.Right("00000000" & Hex(tmpcomp.frameId), 8), ""),
                                                                tmpcomp.inAddress,
                                                                GetLangString(tmpcomp.inType, InputTypesStr),
                                                                tmpcomp.inStartBit,
                                                                tmpcomp.inBitLength,
                                                                tmpcomp.inRatio,
                                                                tmpcomp.inOffset,
                                                                tmpcomp.outAddress,
                                                                GetLangString(tmpcomp.outType, OutputTypesStr),
                                                                tmpcomp.outStartBit,
                                                                tmpcomp.outBitLength,
                                                                tmpcomp.outRatio,
                                                                tmpcomp.outOffset,
                                                                tmpcomp.label(0),
                                                                tmpcomp.label(1),
                                                                IIf(tmpcomp.connectFlag = True, "√", ""),
                                                                IIf(tmpcomp.warningFlag = True, "√", ""),
                                                                GetLangString(tmpcomp.storeCycle, SaveCycle_C, SaveCycle_TW, SaveCycle_E),
                                                                IIf(tmpcomp.storeReset, "√", ""),
                                                                GetLangString(enum_LangStr.编辑),
                                                                GetLangString(enum_LangStr.删除)
                                                               })
                        ' The Tag carries the whole entry. WriteValue, the click handlers and the
                        ' CSV export all read the entry back from here, not from the cell texts.
                        UiDataGridView1.Rows(index).Tag = tmpcomp
                        ' With no options, column 4 gets a new DataGridViewTextBoxCell through
                        ' SetCell. Otherwise it takes column 27's style, which RowsAdded has
                        ' already given the fixed font.
                        If tmpcomp.options Is Nothing Then
                            SetCell(UiDataGridView1.Rows(index), 4, New DataGridViewTextBoxCell)
                        ElseIf tmpcomp.options.Length = 0 Then
                            SetCell(UiDataGridView1.Rows(index), 4, New DataGridViewTextBoxCell)
                        Else
                            UiDataGridView1.Rows(index).Cells(4).Style = UiDataGridView1.Rows(index).Cells(27).Style
                        End If
                    Next

                End If
            End If
        Catch ex As Exception
            ' An exception leaves the grid partly filled, so the flag stops WriteValue from saving
            ' it.
            loadFailed = True
            MsgBox("LoadData Error", vbInformation, GetLangString(enum_LangStr.提示))
        End Try
    End Sub

    ''' <summary>
    ''' 写出界面参数
    ''' </summary>
    Public Sub WriteValue() Implements BaseFrm.WriteValue
        ' After a failed load, the write-back is skipped and the configuration keeps its previous
        ' array.
        If loadFailed Then Exit Sub
        Try
            '先根据列的值排序，用于保证一一对应，意思可以直接按索引写入配置
            UiDataGridView1.Sort(UiDataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            ' Sized to the row count. An empty grid gives ReDim(-1), which is a zero-length array,
            ' not Nothing.
            ReDim BigConfig.Computations(UiDataGridView1.Rows.Count - 1)
            For i As Integer = 0 To UiDataGridView1.Rows.Count - 1
                ' Entries come only from the row Tags, so text typed into cells alone does not
                ' reach the configuration.
                BigConfig.Computations(i) = UiDataGridView1.Rows(i).Tag

            Next
        Catch ex As Exception
            MsgBox("WriteValue Error", vbInformation + vbOKOnly, GetLangString(enum_LangStr.提示))
        End Try
    End Sub


    Private Sub UiDataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles UiDataGridView1.CellContentClick

        ' RowIndex is -1 for header clicks, which are ignored. Column 4 lists the options in a
        ' context menu, column 27 edits and column 28 deletes.
        If e.RowIndex >= 0 Then
            '字符表
            If e.ColumnIndex = 4 Then
                Dim ItemList As New List(Of ToolStripMenuItem)
                UiContextMenuStrip1.Items.Clear()
                Dim tempComp As _Computation = UiDataGridView1.Rows(e.RowIndex).Tag
                Dim op() As _options = tempComp.options
                If op IsNot Nothing Then
                    Dim temp As String, temp2 As String
                    ' Each option becomes one menu item, "value label0/label1(level)". A missing
                    ' label list or a missing second label leaves that part empty.
                    For i As Integer = 0 To op.Length - 1
                        temp = ""
                        temp2 = ""
                        If op(i).label IsNot Nothing Then
                            If op(i).label.Count > 0 Then
                                temp = op(i).label(0)
                            End If
                            If op(i).label.Count > 1 Then
                                temp2 = op(i).label(1)
                            End If
                        End If
                        ' With more than 99 options, the value is padded to three digits;
                        ' otherwise it is padded to two. A value of 5 shows as "005" or "05".
                        If op.Length > 99 Then
                            Dim Menu_T As ToolStripMenuItem = New ToolStripMenuItem(Format(op(i).value, "000") & " " & temp & "/" & temp2 & "(" & op(i).level & ")")
                            ItemList.Add(Menu_T)
                        Else
                            Dim Menu_T As ToolStripMenuItem = New ToolStripMenuItem(Format(op(i).value, "00") & " " & temp & "/" & temp2 & "(" & op(i).level & ")")
                            ItemList.Add(Menu_T)

                        End If
                    Next
                End If

                ' An empty list still shows a menu, with a single 字符串为空 item.
                If ItemList.Count > 0 Then
                    UiContextMenuStrip1.Items.AddRange(ItemList.ToArray)
                Else
                    UiContextMenuStrip1.Items.Add(GetLangString(enum_LangStr.字符串为空))
                End If

                ' The menu opens at the current mouse position in screen coordinates.
                UiContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)

            ElseIf e.ColumnIndex = 27 Then
                ' Same path as a double-click: the dialog gets the row to edit and the grid.
                Frm_AddVariable.editFlag = True
                Frm_AddVariable.editRow = UiDataGridView1.Rows(e.RowIndex)
                Frm_AddVariable.uidg = UiDataGridView1
                Frm_AddVariable.ShowDialog()
                Frm_AddVariable.Close()

            ElseIf e.ColumnIndex = 28 Then
                Dim t As _Computation = UiDataGridView1.Rows(e.RowIndex).Tag
                ' deviceId -1 means unbound. A bound entry cannot be deleted here, and an unbound
                ' one is removed only after the user answers OK.
                If t.deviceId > -1 Then
                    MsgBox(GetLangString(enum_LangStr.计算量已绑定设备不能删除), vbInformation + vbOKOnly, GetLangString(enum_LangStr.提示))
                    Exit Sub
                End If
                If MsgBox(GetLangString(enum_LangStr.确定删除吗), vbOKCancel + vbInformation, GetLangString(enum_LangStr.提示)) = MsgBoxResult.Ok Then
                    ' Only the grid row is removed; the configuration changes when WriteValue next
                    ' copies the rows.
                    UiDataGridView1.Rows.RemoveAt(e.RowIndex)
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Fires for every added row, including the rows added by ReadValue. It sets the font of
    ''' columns 4, 27 and 28 and colours column 28 red, both normally and when selected.
    ''' </summary>
    Private Sub UiDataGridView1_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles UiDataGridView1.RowsAdded
        UiDataGridView1.Rows(e.RowIndex).Cells(4).Style.Font = New Font("宋体", 9.0!, GraphicsUnit.Point)
        UiDataGridView1.Rows(e.RowIndex).Cells(27).Style.Font = New Font("宋体", 9.0!, GraphicsUnit.Point)
        UiDataGridView1.Rows(e.RowIndex).Cells(28).Style.Font = New Font("宋体", 9.0!, GraphicsUnit.Point)
        UiDataGridView1.Rows(e.RowIndex).Cells(28).Style.ForeColor = Color.FromArgb(230, 80, 80)
        UiDataGridView1.Rows(e.RowIndex).Cells(28).Style.SelectionForeColor = Color.FromArgb(230, 80, 80)
    End Sub


    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        ' Every row is checked before the question is asked, so a single bound entry blocks the
        ' whole deletion and nothing is removed.
        For i As Integer = 0 To UiDataGridView1.Rows.Count - 1                                  '判断是否已经绑定设备
            Dim t As _Computation = UiDataGridView1.Rows(i).Tag
            If t.deviceId > -1 Then
                MsgBox(GetLangString(enum_LangStr.计算量已绑定设备不能删除), vbInformation + vbOKOnly, GetLangString(enum_LangStr.提示))
                Exit Sub
            End If
        Next
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), vbOKCancel + vbInformation, GetLangString(enum_LangStr.提示)) = MsgBoxResult.Ok Then
            UiDataGridView1.Rows.Clear()
        End If
    End Sub

    ''' <summary>
    ''' 语言切换
    ''' </summary>
    Private Sub Linguister()
        ' Only the two Chinese variants are matched; any other Language value falls through to
        ' English. The captions set here also become the header row of the CSV export.
        If Language = _Language.简体中文 Then
            '控件语言
            uiSymbolButton1.Text = "添加计算量"
            UiSymbolButton2.Text = "删除全部"
            '表格语言
            UiDataGridView1.Columns(0).HeaderText = "序号"
            UiDataGridView1.Columns(1).HeaderText = "名称"

            UiDataGridView1.Columns(2).HeaderText = "默认值"
            UiDataGridView1.Columns(3).HeaderText = "单位"
            UiDataGridView1.Columns(4).HeaderText = "字符列表"
            UiDataGridView1.Columns(5).HeaderText = "绑定设备"
            UiDataGridView1.Columns(6).HeaderText = "输入类型"
            UiDataGridView1.Columns(7).HeaderText = "功能码"
            UiDataGridView1.Columns(8).HeaderText = "帧ID(0x)"
            UiDataGridView1.Columns(9).HeaderText = "输入地址"
            UiDataGridView1.Columns(10).HeaderText = "计算方法"
            UiDataGridView1.Columns(11).HeaderText = "起始位"
            UiDataGridView1.Columns(12).HeaderText = "位数"
            UiDataGridView1.Columns(13).HeaderText = "输入倍率"
            UiDataGridView1.Columns(14).HeaderText = "偏移量"
            UiDataGridView1.Columns(15).HeaderText = "输出地址"
            UiDataGridView1.Columns(16).HeaderText = "输出类型"
            UiDataGridView1.Columns(17).HeaderText = "起始位"
            UiDataGridView1.Columns(18).HeaderText = "位数"
            UiDataGridView1.Columns(19).HeaderText = "输出倍率"
            UiDataGridView1.Columns(20).HeaderText = "偏移量"
            UiDataGridView1.Columns(21).HeaderText = "中文"
            UiDataGridView1.Columns(22).HeaderText = "英文"
            UiDataGridView1.Columns(23).HeaderText = "通信状态"
            UiDataGridView1.Columns(24).HeaderText = "报警状态"
            UiDataGridView1.Columns(25).HeaderText = "存盘周期"
            UiDataGridView1.Columns(26).HeaderText = "新值清零"
            UiDataGridView1.Columns(27).HeaderText = "编辑"
            UiDataGridView1.Columns(28).HeaderText = "删除"

        ElseIf Language = _Language.繁体中文 Then
            '控件语言
            uiSymbolButton1.Text = "添加計算量"
            UiSymbolButton2.Text = "刪除全部"
            '表格语言
            UiDataGridView1.Columns(0).HeaderText = "序號"
            UiDataGridView1.Columns(1).HeaderText = "名稱"

            UiDataGridView1.Columns(2).HeaderText = "默認值"
            UiDataGridView1.Columns(3).HeaderText = "單位"
            UiDataGridView1.Columns(4).HeaderText = "字符列表"
            UiDataGridView1.Columns(5).HeaderText = "綁定設備"
            UiDataGridView1.Columns(6).HeaderText = "輸入類型"
            UiDataGridView1.Columns(7).HeaderText = "功能碼"
            UiDataGridView1.Columns(8).HeaderText = "幀ID(0x)"
            UiDataGridView1.Columns(9).HeaderText = "輸入地址"
            UiDataGridView1.Columns(10).HeaderText = "計算方法"
            UiDataGridView1.Columns(11).HeaderText = "起始位"
            UiDataGridView1.Columns(12).HeaderText = "位數"
            UiDataGridView1.Columns(13).HeaderText = "輸入倍率"
            UiDataGridView1.Columns(14).HeaderText = "偏移量"
            UiDataGridView1.Columns(15).HeaderText = "輸出地址"
            UiDataGridView1.Columns(16).HeaderText = "輸出類型"
            UiDataGridView1.Columns(17).HeaderText = "起始位"
            UiDataGridView1.Columns(18).HeaderText = "位數"
            UiDataGridView1.Columns(19).HeaderText = "輸出倍率"
            UiDataGridView1.Columns(20).HeaderText = "偏移量"
            UiDataGridView1.Columns(21).HeaderText = "中文"
            UiDataGridView1.Columns(22).HeaderText = "英文"
            UiDataGridView1.Columns(23).HeaderText = "通信狀態"
            UiDataGridView1.Columns(24).HeaderText = "報警狀態"
            UiDataGridView1.Columns(25).HeaderText = "存盤週期"
            UiDataGridView1.Columns(26).HeaderText = "新值清零"
            UiDataGridView1.Columns(27).HeaderText = "編輯"
            UiDataGridView1.Columns(28).HeaderText = "刪除"

        Else
            '控件语言
            uiSymbolButton1.Text = "   Add"
            UiSymbolButton2.Text = "Delete All"
            '表格语言
            UiDataGridView1.Columns(0).HeaderText = "ID"
            UiDataGridView1.Columns(1).HeaderText = "Name"

            UiDataGridView1.Columns(2).HeaderText = "Default value"
            UiDataGridView1.Columns(3).HeaderText = "Unit"
            UiDataGridView1.Columns(4).HeaderText = "String"
            UiDataGridView1.Columns(5).HeaderText = "Binding device"
            UiDataGridView1.Columns(6).HeaderText = "Input type"
            UiDataGridView1.Columns(7).HeaderText = "Function code"
            UiDataGridView1.Columns(8).HeaderText = "Frame ID(0x)"
            UiDataGridView1.Columns(9).HeaderText = "Input address"
            UiDataGridView1.Columns(10).HeaderText = "Compute"
            UiDataGridView1.Columns(11).HeaderText = "Start"
            UiDataGridView1.Columns(12).HeaderText = "Digit"
            UiDataGridView1.Columns(13).HeaderText = "Input Rate"
            UiDataGridView1.Columns(14).HeaderText = "Offset"
            UiDataGridView1.Columns(15).HeaderText = "Output address"
            UiDataGridView1.Columns(16).HeaderText = "Output type"
            UiDataGridView1.Columns(17).HeaderText = "Start"
            UiDataGridView1.Columns(18).HeaderText = "Digit"
            UiDataGridView1.Columns(19).HeaderText = "Output Rate"
            UiDataGridView1.Columns(20).HeaderText = "Offset"
            UiDataGridView1.Columns(21).HeaderText = "Chinese"
            UiDataGridView1.Columns(22).HeaderText = "English"
            UiDataGridView1.Columns(23).HeaderText = "Comm."
            UiDataGridView1.Columns(24).HeaderText = "Alarm"
            UiDataGridView1.Columns(25).HeaderText = "Save cycle"
            UiDataGridView1.Columns(26).HeaderText = "new value zero"
            UiDataGridView1.Columns(27).HeaderText = "Edit"
            UiDataGridView1.Columns(28).HeaderText = "Delete"
        End If
    End Sub

    Private Sub UiDataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles UiDataGridView1.CellMouseDoubleClick
        ' A double-click on any cell of a data row opens the same edit dialog as column 27. Header
        ' double-clicks give RowIndex -1 and are skipped.
        If e.RowIndex >= 0 Then
            Frm_AddVariable.editFlag = True
            Frm_AddVariable.editRow = UiDataGridView1.Rows(e.RowIndex)
            Frm_AddVariable.uidg = UiDataGridView1
            Frm_AddVariable.ShowDialog()
            Frm_AddVariable.Close()
        End If
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click

        Try
            Using opd As New OpenFileDialog
                With opd
                    .Filter = "(*.CSV)|*.CSV"
                    Dim tempCompList As New List(Of _Computation)
                    If .ShowDialog() = DialogResult.OK Then
                        Using sr As StreamReader = New StreamReader(.FileName)
                            ' The first line is the header and is read only to be skipped. Fields
                            ' are taken by position, not by header text.
                            Dim temp As String = sr.ReadLine
                            Dim computationList As New List(Of _Computation)
                            Dim index As Integer = 0
                            ' Reused across rows: it is cleared before each row's options are
                            ' parsed and then copied out with ToArray, so rows do not share an
                            ' array.
                            Dim optionsIn As New List(Of _options)                               '下拉表选项

                            Try
                                '没读取到结尾
                                Do
                                    temp = sr.ReadLine
                                    index += 1

                                    ' ReadLine returns Nothing at end of file, which is the only
                                    ' normal way out of the loop.
                                    If temp Is Nothing Then
                                        Exit Do
                                    End If

                                    ' Fields by position: 0 id, 1 name, 2 default value, 3 unit, 4
                                    ' options, 5 device id, 6 protocol, 7 function code, 8 frame
                                    ' ID, 9 to 14 input settings, 15 to 18 output address, type,
                                    ' ratio and offset, 19 and 20 labels, 21 to 24 flags and save
                                    ' cycle. A row with fewer than 25 fields throws on indexing
                                    ' and is reported as an error row.
                                    Dim lin() = SplitCsvLine(temp)                                    '分割

                                    Dim tempComp As New _Computation
                                    tempComp.id = Val(lin(0))
                                    tempComp.title = lin(1)
                                    tempComp.value = Val(lin(2))
                                    tempComp.unit = lin(3)
                                    ' The options text is a list of "value:label0:label1:level"
                                    ' items joined by ";", the format the export writes. An item
                                    ' with fewer than four parts, or with a non-numeric value or
                                    ' level, throws and stops the import. When the field is empty,
                                    ' options stay unset and ReadValue later gives column 4 a
                                    ' plain cell.
                                    If lin(4) <> "" Then                                         '字符列表
                                        optionsIn.Clear()
                                        Dim liopt() As String = lin(4).Split(";")
                                        For j As Integer = 0 To liopt.Length - 1
                                            Dim liopt2() As String = liopt(j).Split(":")

                                            Dim opt As _options
                                            ' CDbl and CInt throw on bad text, unlike Val, which
                                            ' would return 0.
                                            opt.value = CDbl(liopt2(0))
                                            opt.label = New List(Of String)
                                            opt.label.Add(liopt2(1))
                                            opt.label.Add(liopt2(2))
                                            opt.level = CInt(liopt2(3))

                                            optionsIn.Add(opt)
                                        Next

                                        tempComp.options = optionsIn.ToArray()

                                    End If

                                    ' An id that names no device is stored as -1, meaning unbound,
                                    ' so the entry can still be deleted in the grid.
                                    If GetDeviceNameById(Val(lin(5))) = "" Then                         '如果id能对应设备则写入设备名称 没有对应id的话默认为空
                                        tempComp.deviceId = -1
                                    Else
                                        tempComp.deviceId = Val(lin(5))
                                    End If
                                    ' Enum.Parse accepts a ProtoType member name or a number; any
                                    ' other text throws and the row is reported.
                                    tempComp.protocolType = [Enum].Parse(GetType(ProtoType), lin(6))
                                    ' The function code and the input and output types are turned
                                    ' back into ids through the same string tables the export
                                    ' passes to GetLangString.
                                    tempComp.funcCode = GetIDByString(lin(7), FunctionCode_Str)

                                    Try
                                        ' The "&H" prefix makes the string conversion read the
                                        ' field as hex, so "000001A3" gives 419. An empty or
                                        ' malformed field falls back to 0.
                                        tempComp.frameId = "&H" + lin(8)
                                    Catch ex As Exception
                                        tempComp.frameId = 0
                                    End Try

                                    tempComp.inAddress = Val(lin(9))
                                    tempComp.inType = GetIDByString(lin(10), InputTypesStr)
                                    tempComp.inStartBit = Val(lin(11))
                                    tempComp.inBitLength = Val(lin(12))
                                    ' A blank ratio means 1, not the 0 that Val would give; blank
                                    ' addresses and offsets become 0.
                                    tempComp.inRatio = IIf(Trim(lin(13)) = "", 1, Val(lin(13)))
                                    tempComp.inOffset = Val(lin(14))
                                    tempComp.outAddress = Val(lin(15))
                                    tempComp.outType = GetIDByString(lin(16), OutputTypesStr)
                                    tempComp.outRatio = IIf(Trim(lin(17)) = "", 1, Val(lin(17)))
                                    tempComp.outOffset = Val(lin(18))
                                    tempComp.label = New List(Of String)
                                    tempComp.label.Add(lin(19))
                                    tempComp.label.Add(lin(20))

                                    ' Only the value 1 sets the connect and warning flags, while
                                    ' any nonzero value sets storeReset.
                                    tempComp.connectFlag = IIf(Val(lin(21)) = 1, True, False)
                                    tempComp.warningFlag = IIf(Val(lin(22)) = 1, True, False)
                                    tempComp.storeCycle = Val(lin(23))
                                    tempComp.storeReset = IIf(Val(lin(24)) = 0, False, True)

                                    ' Checking stops at the first bad row. Exiting here leaves
                                    ' BigConfig untouched, because the new array is assigned only
                                    ' after the loop.
                                    If tempComp.title = "" Then                                         '名称是否为空
                                        MsgBox(GetLangString(enum_LangStr.名称不能为空) & "：" & index + 1, vbInformation + vbOKOnly, GetLangString(enum_LangStr.提示))
                                        Exit Sub
                                    End If

                                    ' index2 counts earlier rows from 1, so index2 + 1 is the file
                                    ' line of the clashing earlier row.
                                    Dim index2 As Integer = 0
                                    For Each tempCom As _Computation In computationList.ToArray
                                        index2 += 1
                                        ' An outAddress of -1 skips the address checks. Types 2
                                        ' and up occupy two addresses, outAddress and outAddress +
                                        ' 1, so either row's second address landing on the other's
                                        ' first counts as a duplicate. A new type-2 entry at 10
                                        ' clashes with an earlier entry at 11, and an earlier
                                        ' type-2 entry at 10 clashes with a new entry at 11.
                                        If tempComp.outAddress <> -1 Then
                                            If tempCom.outAddress = tempComp.outAddress Then
                                                MsgBox(GetLangString(enum_LangStr.输出地址重复) & index + 1 & " - " & index2 + 1, vbInformation + vbOKOnly, GetLangString(enum_LangStr.提示))
                                                Exit Sub
                                            Else
                                                If tempComp.outType >= 2 Then
                                                    If tempCom.outAddress = tempComp.outAddress + 1 Then                                        '判断输出地址是否重复
                                                        MsgBox(GetLangString(enum_LangStr.输出地址重复) & index + 1 & " - " & index2 + 1, vbInformation + vbOKOnly, GetLangString(enum_LangStr.提示))
                                                        Exit Sub
                                                    End If
                                                End If
                                                If tempCom.outType >= 2 Then
                                                    If tempCom.outAddress + 1 = tempComp.outAddress Then
                                                        MsgBox(GetLangString(enum_LangStr.输出地址重复) & index + 1 & " - " & index2 + 1, vbInformation + vbOKOnly, GetLangString(enum_LangStr.提示))
                                                        Exit Sub
                                                    End If
                                                End If
                                            End If
                                        End If
                                        ' Ids and names must be unique across the file; each row
                                        ' is compared with every earlier row.
                                        If tempCom.id = tempComp.id Then                                            '判断id是否重复
                                            MsgBox(GetLangString(enum_LangStr.序号重复) & index + 1 & " - " & index2 + 1, vbInformation + vbOKOnly, GetLangString(enum_LangStr.提示))
                                            Exit Sub
                                        End If
                                        If tempCom.title = tempComp.title Then                                      '判断名称是否重复
                                            MsgBox(GetLangString(enum_LangStr.名称重复) & index + 1 & " - " & index2 + 1, vbInformation + vbOKOnly, GetLangString(enum_LangStr.提示))
                                            Exit Sub
                                        End If
                                    Next

                                    ' Both lists get the same entry: computationList feeds the
                                    ' duplicate checks, and tempCompList becomes the new
                                    ' configuration.
                                    computationList.Add(tempComp)
                                    tempCompList.Add(tempComp)
                                Loop
                            Catch ex As Exception
                                ' Any exception inside the loop, such as a short row, a bad number
                                ' or an unknown protocol, lands here. The message shows index, the
                                ' data-row count, rather than the file line used in the messages
                                ' above. If index is still 0, nothing was parsed and the import
                                ' goes on with an empty list.
                                If index > 0 Then
                                    MsgBox(GetLangString(enum_LangStr.错误行) & index, vbInformation + vbOKOnly, GetLangString(enum_LangStr.提示))
                                    Exit Sub
                                End If
                            End Try

                        End Using

                        ' The configuration is replaced in one step, and only after every row has
                        ' passed the checks.
                        BigConfig.Computations = tempCompList.ToArray()

                        ' Each device's computationIds and computations are emptied (ReDim to -1
                        ' gives zero-length arrays) before being rebuilt from the imported
                        ' entries.
                        If BigConfig.Devices IsNot Nothing Then
                            '向二维矩阵数组写入 computations 数组
                            For i As Integer = 0 To BigConfig.Devices.Length - 1
                                ReDim BigConfig.Devices(i).computationIds(-1)
                                ReDim BigConfig.Devices(i).computations(-1)
                            Next
                        End If

                        ' The id of each bound entry is appended to the computationIds of the
                        ' device with the matching id; the computations arrays stay empty here.
                        For Each comp As _Computation In tempCompList
                            '向二维矩阵数组写入 computationids 数组，用于解析
                            If comp.deviceId <> -1 Then
                                For i As Integer = 0 To BigConfig.Devices.Length - 1
                                    If comp.deviceId = BigConfig.Devices(i).id Then
                                        Dim size As Integer
                                        size = BigConfig.Devices(i).computationIds.Length
                                        ' Grows the array by one: a length-3 array is redimmed to
                                        ' upper bound 3, and the id goes into slot 3.
                                        ReDim Preserve BigConfig.Devices(i).computationIds(size)
                                        BigConfig.Devices(i).computationIds(size) = comp.id
                                    End If
                                Next
                            End If
                        Next

                        ' Rebuilds the grid from the new configuration, so the rows and their Tags
                        ' match it.
                        ReadValue()
                    End If
                End With
            End Using
        Catch ex As Exception
            ' Any failure outside the row loop, such as opening the file or rebuilding the device
            ' lists, shows an error tip for 1000 ms.
            Using frm As New UIForm
                frm.ShowErrorTip(GetLangString(enum_LangStr.文件打开错误), 1000, False)
            End Using
        End Try
    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Try
            Using svd As New SaveFileDialog
                With svd
                    .FileName = ""
                    .Filter = "File|*.CSV"
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        ' The file is overwritten, not appended to, and written as UTF-8.
                        Using fs As New StreamWriter(.FileName, False, System.Text.Encoding.UTF8)
                            Dim txt As String = ""
                            Dim i As Integer
                            ' The header is built from the current column captions, so it follows
                            ' the language. Columns 17 and 18 (output start bit and bit length)
                            ' are left out, which keeps the 25 header fields in line with the 25
                            ' data fields written below and read by the import.
                            txt = UiDataGridView1.Columns(0).HeaderText _
                                + "," + UiDataGridView1.Columns(1).HeaderText _
                                + "," + UiDataGridView1.Columns(2).HeaderText _
                                + "," + UiDataGridView1.Columns(3).HeaderText _
                                + "," + UiDataGridView1.Columns(4).HeaderText _
                                + "," + UiDataGridView1.Columns(5).HeaderText _
                                + "," + UiDataGridView1.Columns(6).HeaderText _
                                + "," + UiDataGridView1.Columns(7).HeaderText _
                                + "," + UiDataGridView1.Columns(8).HeaderText _
                                + "," + UiDataGridView1.Columns(9).HeaderText _
                                + "," + UiDataGridView1.Columns(10).HeaderText _
                                + "," + UiDataGridView1.Columns(11).HeaderText _
                                + "," + UiDataGridView1.Columns(12).HeaderText _
                                + "," + UiDataGridView1.Columns(13).HeaderText _
                                + "," + UiDataGridView1.Columns(14).HeaderText _
                                + "," + UiDataGridView1.Columns(15).HeaderText _
                               + "," + UiDataGridView1.Columns(16).HeaderText _
                               + "," + UiDataGridView1.Columns(19).HeaderText _
                               + "," + UiDataGridView1.Columns(20).HeaderText _
                               + "," + UiDataGridView1.Columns(21).HeaderText _
                               + "," + UiDataGridView1.Columns(22).HeaderText _
                               + "," + UiDataGridView1.Columns(23).HeaderText _
                               + "," + UiDataGridView1.Columns(24).HeaderText _
                               + "," + UiDataGridView1.Columns(25).HeaderText _
                               + "," + UiDataGridView1.Columns(26).HeaderText


                            fs.WriteLine(txt)

                            Dim ts As _options()
                            Dim t1 As String = ""
                            Dim t2 As String, t3 As String
                            Dim comp As _Computation
                            For i = 0 To UiDataGridView1.Rows.Count - 1
                                txt = ""
                                comp = UiDataGridView1.Rows(i).Tag
                                t1 = ""
                                ' The options are joined as "value:label0:label1:level" with ";"
                                ' between items; two options give, for example, "0:a:b:1;1:c:d:2".
                                ' Missing labels become empty parts, so each item still has the
                                ' four parts the import splits on.
                                ts = comp.options
                                If ts IsNot Nothing Then

                                    For Each va As _options In ts
                                        t2 = ""
                                        t3 = ""
                                        If va.label IsNot Nothing Then
                                            If va.label.Count > 0 Then
                                                t2 = va.label(0)
                                            End If
                                            If va.label.Count > 1 Then
                                                t3 = va.label(1)
                                            End If
                                        End If
                                        If t1 = "" Then
                                            t1 = va.value & ":" & t2 & ":" & t3 & ":" & va.level
                                        Else
                                            t1 = t1 & ";" & va.value & ":" & t2 & ":" & t3 & ":" & va.level
                                        End If
                                    Next
                                End If
                                ' Text fields go through CsvField, and numbers are written as they
                                ' are. Protocol, function code and types are written as their
                                ' display strings, the frame ID as the eight hex digits the import
                                ' reads back with "&H", and the flags as 1 or 0.
                                txt = comp.id _
                                    & "," & CsvField(comp.title) _
                                    & "," & comp.value _
                                    & "," & CsvField(comp.unit) _
                                    & "," & CsvField(t1) _
                                    & "," & comp.deviceId _
                                    & "," & GetLangString(comp.protocolType, protoTypeStr) _
                                    & "," & IIf(comp.protocolType = 1, GetLangString(comp.funcCode, FunctionCode_Str), "") _
                                    & "," & IIf(comp.protocolType = 2, Microsoft.VisualBasic.Right("00000000" & Hex(comp.frameId), 8), "") _
                                    & "," & comp.inAddress _
                                    & "," & GetLangString(comp.inType, InputTypesStr) _
                                    & "," & comp.inStartBit _
                                    & "," & comp.inBitLength _
                                    & "," & comp.inRatio _
                                    & "," & comp.inOffset _
                                    & "," & comp.outAddress _
                                    & "," & GetLangString(comp.outType, OutputTypesStr) _
                                    & "," & comp.outRatio _
                                    & "," & comp.outOffset _
                                    & "," & CsvField(comp.label(0)) _
                                    & "," & CsvField(comp.label(1)) _
                                    & "," & IIf(comp.connectFlag, "1", "0") _
                                    & "," & IIf(comp.warningFlag, "1", "0") _
                                    & "," & comp.storeCycle _
                                    & "," & IIf(comp.storeReset, "1", "0")

                                fs.WriteLine(txt)
                            Next

                        End Using
                        ' The success tip is shown only after the writer has been closed without
                        ' error.
                        Using frm As New UIForm
                            frm.StartPosition = FormStartPosition.CenterScreen
                            frm.ShowSuccessTip(GetLangString(enum_LangStr.保存成功), 1000, False)
                        End Using
                    End If
                End With
            End Using
        Catch ex As Exception
            ' Any failure, from the dialog to a row whose Tag cannot be read, shows an error tip
            ' for 1000 ms.
            Using frm As New UIForm
                frm.ShowErrorTip(GetLangString(enum_LangStr.保存失败), 1000, False)
            End Using
        End Try
    End Sub
End Class
