' Shows BigConfig.Configs as a scrolling list of group controls, each holding one item control per
' configuration entry, and copies the edited groups back into BigConfig.Configs. Each time the
' page becomes visible, Linguister sets the button texts and ReadValue rebuilds every control from
' BigConfig.Configs. On the Finalize event, WriteValue copies the panel back unless
' SystemCloseFlag is set. The CSV export walks the groups through GetUC_ConfigGroups and writes
' one row per item. The CSV import validates the rows, regroups them by their group-name column,
' replaces BigConfig.Configs and calls ReadValue; loadFailed links ReadValue to WriteValue.
Imports Sunny.UI

Public Class Frm_Configs
    Inherits UIPage
    Implements BaseFrm

    ''' <summary>
    ''' Set by ReadValue when rebuilding throws; WriteValue then returns at once, so an empty or
    ''' half-built panel is not copied over BigConfig.Configs.
    ''' </summary>
    Private loadFailed As Boolean

    Private Sub Frm_PortSet_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Removes the border sides of the outer flow panel.
        Me.UiFlowLayoutPanel1.RectSides = ToolStripStatusLabelBorderSides.None
    End Sub

    Private Sub Frm_PortSet_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' The panel is rebuilt from BigConfig.Configs on every show, so it always starts from the
        ' stored data rather than from the controls left by the last visit.
        If Me.Visible Then
            Linguister()
            ReadValue()
        End If
    End Sub

    Private Sub Frm_PortSet_Finalize(sender As Object, e As EventArgs) Handles MyBase.Finalize
        ' With SystemCloseFlag set, the panel contents are not copied back.
        If SystemCloseFlag = False Then
            WriteValue() '关闭前 保存数组
        End If
    End Sub


    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click
        ' The new group starts empty, takes the main form's current style and is appended after
        ' the existing groups.
        Dim ucc = New UC_ConfigGroup
        ucc.UiTitlePanel1.SetStyle(FrmMain.UiStyleManager1.Style)
        FlowLayoutPanel1.Controls.Add(ucc)


    End Sub

    Public Sub ReadValue() Implements BaseFrm.ReadValue
        ' Cleared before each attempt, so one successful load re-enables saving after an earlier
        ' failure.
        loadFailed = False
        Try

            '清空面板
            Me.FlowLayoutPanel1.Controls.Clear()



            '载入数据
            If BigConfig.Configs Is Nothing Then
            Else
                ' Groups are collected first and added to the panel in a single AddRange call
                ' after the loop.
                Dim uccgs As New List(Of UC_ConfigGroup)
                For m = 0 To BigConfig.Configs.Length - 1
                    Dim uccg As New UC_ConfigGroup
                    uccg.UiTitlePanel1.SetStyle(FrmMain.UiStyleManager1.Style)
                    uccg.UiTextBox1.Text = BigConfig.Configs(m).title
                    ' A group whose configs is Nothing is still shown, just with no item controls.
                    If Not BigConfig.Configs(m).configs Is Nothing Then
                        Dim ucs As New List(Of UC_ConfigItem)
                        For n = 0 To BigConfig.Configs(m).configs.Length - 1

                            Dim uci As New UC_ConfigItem
                            ' Each item keeps both its entry and a reference to its parent group
                            ' control.
                            uci.configItem = BigConfig.Configs(m).configs(n)
                            uci.uccg = uccg
                            ucs.Add(uci)

                        Next
                        uccg.FlowLayoutPanel1.Controls.AddRange(ucs.ToArray)

                    End If

                    uccgs.Add(uccg)

                Next
                ' Scrolling stays off while the groups are added; Timer1 turns it back on in a
                ' later tick.
                UiFlowLayoutPanel1.FlowLayoutPanel.AutoScroll = False
                Me.FlowLayoutPanel1.Controls.AddRange(uccgs.ToArray)
                Timer1.Enabled = True
            End If


        Catch ex As Exception
            loadFailed = True
            ' loadFailed now blocks WriteValue until a later ReadValue succeeds.
            MsgBox("LoadData Error", MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' One-shot: the tick disables the timer, sets the vertical scroll position, then restores
        ' AutoScroll.
        Timer1.Enabled = False
        Me.UiFlowLayoutPanel1.FlowLayoutPanel.VerticalScroll.Value = 1
        Me.UiFlowLayoutPanel1.FlowLayoutPanel.AutoScroll = True
    End Sub

    Public Sub WriteValue() Implements BaseFrm.WriteValue
        ' A failed load leaves the panel unreliable, so BigConfig.Configs is kept as it is.
        If loadFailed Then Exit Sub

        Dim n As Integer

        Try
            ' The array is sized from all panel controls, while n counts only group controls. With
            ' three groups, Configs(0) to Configs(2) are filled. With no controls, ReDim to -1
            ' gives an empty array.
            ReDim BigConfig.Configs(Me.FlowLayoutPanel1.Controls.Count - 1)
            For Each Ctrl As Control In Me.FlowLayoutPanel1.Controls

                If TypeOf Ctrl Is UC_ConfigGroup Then
                    Dim uccg As UC_ConfigGroup = Ctrl
                    BigConfig.Configs(n).title = uccg.UiTextBox1.Text
                    ' The group's own GetConfigs supplies the item array for this slot.
                    BigConfig.Configs(n).configs = uccg.GetConfigs
                    n += 1
                End If
            Next

        Catch ex As Exception
            MsgBox("WriteValue Error", MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
        End Try

    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' WS_EX_COMPOSITED paints the window and all its descendants together, which reduces
            ' flicker with many nested controls.
            cp.ExStyle = cp.ExStyle Or &H2000000  ' Turn on WS_EX_COMPOSITED
            Return cp
        End Get
    End Property


    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        ' Only the controls are removed; BigConfig.Configs changes only when WriteValue later
        ' runs.
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, GetLangString(enum_LangStr.提示)) = MsgBoxResult.Ok Then
            FlowLayoutPanel1.Controls.Clear()

        End If
    End Sub

    Private Sub UiFlowLayoutPanel1_Resize(sender As Object, e As EventArgs) Handles UiFlowLayoutPanel1.Resize
        ' Centers Panel1 by giving it half the spare width as its left margin. For example, a
        ' width of 800 and a panel of 600 give a left margin of 100. With no spare width, the
        ' margin falls back to 1 on every side.
        Dim w = Me.UiFlowLayoutPanel1.Width - Me.Panel1.Width
        If w > 0 Then
            Me.Panel1.Margin = New Padding(CInt(w / 2), 5, 4, 5)
        Else
            Me.Panel1.Margin = New Padding(1, 1, 1, 1)
        End If
    End Sub

    ''' <summary>
    ''' Returns the group controls in panel order and skips any other control type; the export uses
    ''' it.
    ''' </summary>
    Public Function GetUC_ConfigGroups() As UC_ConfigGroup()
        Dim uccg =
            New List(Of UC_ConfigGroup)
        For Each Ctrl As Control In Me.FlowLayoutPanel1.Controls
            If TypeOf Ctrl Is UC_ConfigGroup Then
                Dim uc As UC_ConfigGroup = Ctrl
                uccg.Add(uc)
            End If
        Next
        Return uccg.ToArray
    End Function

    Private Sub Linguister()

        ' Any language other than the two Chinese variants gets the English texts.
        Select Case Language
            Case _Language.简体中文
                uiSymbolButton1.Text = "添加分组"
                Me.UiSymbolButton2.Text = "删除全部"
            Case _Language.繁体中文
                uiSymbolButton1.Text = "添加分組"
                Me.UiSymbolButton2.Text = "刪除全部"
            Case Else
                uiSymbolButton1.Text = "  Add"
                Me.UiSymbolButton2.Text = "Delete All"

        End Select

    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Try
            Using SFD As New SaveFileDialog

                SFD.FileName = ""
                SFD.Filter = "File|*.CSV"

                If SFD.ShowDialog() = DialogResult.OK Then

                    ' Overwrites the chosen file as UTF-8. The header row follows the current
                    ' language, and the import skips the first line whatever it contains.
                    Using SW As New System.IO.StreamWriter(SFD.FileName, False, System.Text.Encoding.UTF8)

                        Dim line As String = ""
                        If Language = _Language.简体中文 Then
                            line = "序号,名称,默认值,单位,字符列表,分组名称,修改权限,输出地址,输出类型,输出倍率,输出偏移量"
                        ElseIf Language = _Language.繁体中文 Then
                            line = "序號,名稱,默認值,單位,字符列表,分組名稱,修改權限,輸出地址,輸出類型,輸出倍率,輸出偏移量"
                        Else
                            line = "ID,Name,Value,Unit,String,Group name,Limit,Output address,Output type,Output Rate,Output offset"
                        End If
                        SW.WriteLine(line)

                        Dim Str As List(Of String)

                        Dim options As String = ""
                        Dim UCCG() As UC_ConfigGroup = GetUC_ConfigGroups()
                        For Each uc In UCCG
                            Dim _configs() As _Computation = uc.GetConfigs
                            ' One row per item. The group column comes from the item's own
                            ' groupName, not from the title of the group control it sits in, and
                            ' the import regroups by that column.
                            For Each cf In _configs
                                line = ""
                                options = ""

                                If Not cf.options Is Nothing Then
                                    '添加枚举项目
                                    For Each opt In cf.options

                                        Dim lableA As String = ""
                                        Dim lableB As String = ""
                                        If Not opt.label Is Nothing Then
                                            If opt.label.Count > 0 Then lableA = opt.label(0)
                                            If opt.label.Count > 1 Then lableB = opt.label(1)

                                        End If

                                        ' Options are packed as value:labelA:labelB:level and
                                        ' joined by semicolons. For example, two options give
                                        ' "0:Off:Aus:1;1:On:An:1". Only the first two labels are
                                        ' kept, and a missing label is written as an empty field.
                                        If options = "" Then
                                            options = opt.value & ":" & lableA & ":" & lableB & ":" & opt.level
                                        Else
                                            options = options & ";" & opt.value & ":" & lableA & ":" & lableB & ":" & opt.level
                                        End If

                                    Next
                                End If

                                '构建输入
                                line = cf.id & "," & CsvField(cf.title) & "," & cf.value & "," & CsvField(cf.unit) & "," & CsvField(options) & "," & CsvField(cf.groupName) & "," & cf.access & "," & cf.outAddress & "," & CsvField(GetLangString(cf.outType, OutputTypesStr)) & "," & cf.outRatio & "," & cf.outOffset
                                ' The column order must match the Data indexes the import reads.
                                ' Text fields pass through CsvField, and outType is written as its
                                ' display string, which the import turns back into an id with
                                ' GetIDByString.
                                SW.WriteLine(line)
                            Next
                        Next


                    End Using

                    ' A temporary UIForm hosts the one-second success tip.
                    Using SFM As New UIForm
                        SFM.StartPosition = FormStartPosition.CenterScreen
                        SFM.ShowSuccessTip(GetLangString(enum_LangStr.保存成功), 1000)
                    End Using

                End If
            End Using

        Catch ex As Exception
            Using UIF As New UIForm
                UIF.ShowErrorTip(GetLangString(enum_LangStr.保存失败), 1000)
            End Using

        End Try


    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        Try
            Using Scrfd As New OpenFileDialog


                Dim Str As String
                With Scrfd
                    .Filter = "(*.CSV)|*.CSV"

                    ' Maps each group name to its rows in file order; it becomes the new group
                    ' list once every row passes.
                    Dim parentGroup As New Dictionary(Of String, List(Of _Computation))
                    '检测文件合法性

                    If Scrfd.ShowDialog() = DialogResult.OK Then
                        ' The first line is read as the header and discarded.
                        Using SR = New IO.StreamReader(.FileName)
                            '读标题
                            Str = SR.ReadLine
                            '读数据

                            Dim allData As New List(Of _Computation)


                            ' Counts the data rows read, header excluded. It is incremented before
                            ' the end-of-file check, so the first data row has ln = 1.
                            Dim ln As Integer = 0
                            '获取组列表、、、、
                            Dim options As New List(Of _options)
                            Dim opt As _options
                            Try
                                Do
                                    Dim lane As _Computation
                                    Str = SR.ReadLine

                                    ln += 1
                                    If Str Is Nothing Then Exit Do
                                    ' Eleven fields are expected. A shorter row throws on indexing
                                    ' and is reported through the inner Catch as the failing row
                                    ' ln.
                                    Dim Data() As String = SplitCsvLine(Str)
                                    lane = New _Computation

                                    lane.id = Val(Data(0))
                                    lane.title = Data(1)
                                    lane.value = Val(Data(2))
                                    lane.unit = Data(3)
                                    ' An empty options field leaves lane.options unset. Each
                                    ' non-empty cell must split into four parts or the row fails.
                                    If Not Data(4) = "" Then
                                        Dim opts() As String = StringEx.Split(Data(4), ";")
                                        options.Clear()
                                        For Each cell In opts
                                            Dim sp() As String
                                            sp = StringEx.Split(cell, ":")
                                            opt.value = sp(0)
                                            opt.label = New List(Of String)
                                            opt.label.Add(sp(1))
                                            opt.label.Add(sp(2))
                                            opt.level = sp(3)
                                            options.Add(opt)
                                        Next

                                        ' ToArray copies the shared list, so clearing it for the
                                        ' next row does not change this row's options.
                                        lane.options = options.ToArray
                                    Else

                                    End If
                                    '读组列表、、、


                                    lane.groupName = Data(5)

                                    lane.access = Val(Data(6))
                                    lane.outAddress = Val(Data(7))

                                    ' Turns the display string back into the output type id.
                                    lane.outType = GetIDByString(Data(8), OutputTypesStr)
                                    ' An empty ratio column defaults to 1. Any other non-numeric
                                    ' text becomes 0 through Val.
                                    lane.outRatio = IIf(Trim(Data(9)) = "", 1, Val(Data(9)))
                                    lane.outOffset = Val(Data(10))

                                    ' n is the 1-based position of the earlier row being compared.
                                    ' The messages add 1 to ln and n to give file line numbers
                                    ' that count the header. For example, the third data row
                                    ' clashing with the first reports "4 - 2".
                                    Dim n As Integer = 0
                                    For Each la In allData.ToArray
                                        n += 1
                                        '检测地址是否重复
                                        If Not lane.outAddress = -1 Then
                                            If la.outAddress = lane.outAddress Then
                                                MsgBox(GetLangString(enum_LangStr.输出地址重复) & (ln + 1) & " - " & (n + 1), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
                                                ' Leaving here abandons the whole import:
                                                ' BigConfig.Configs and the panel stay unchanged,
                                                ' and the Using blocks still dispose the reader and
                                                ' dialog.
                                                Exit Sub
                                            End If
                                        End If
                                        '检测数据ID是否重复
                                        If la.id = lane.id Then
                                            MsgBox(GetLangString(enum_LangStr.序号重复) & (ln + 1) & " - " & (n + 1), MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
                                            Exit Sub
                                        End If

                                    Next

                                    allData.Add(lane)
                                    '收集组
                                    If parentGroup.ContainsKey(lane.groupName) Then
                                        parentGroup(lane.groupName).Add(lane)
                                    Else
                                        parentGroup.Add(lane.groupName, New List(Of _Computation))
                                        parentGroup(lane.groupName).Add(lane)
                                    End If
                                Loop

                            Catch ex As Exception
                                ' Reports the failing data row (1-based, header excluded) and
                                ' abandons the import before any change to BigConfig.Configs.
                                If ln > 0 Then
                                    MsgBox(GetLangString(enum_LangStr.错误行) & ln, MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
                                    Exit Sub
                                End If
                            End Try
                        End Using

                        Dim slaveconfiglist() As _Config

                        Dim slaveconfigs As New List(Of _Config)

                        For Each key In parentGroup.Keys
                            Dim slaveconfig As _Config
                            ' Each distinct group name becomes one _Config whose title is that
                            ' name.
                            slaveconfig.title = key
                            slaveconfig.configs = parentGroup(key).ToArray
                            slaveconfigs.Add(slaveconfig)
                        Next
                        ' The imported groups replace the entire configuration, and ReadValue
                        ' rebuilds the panel from them.
                        BigConfig.Configs = slaveconfigs.ToArray
                        ReadValue()


                    End If

                End With
            End Using
        Catch ex As Exception
            Using UIF As New UIForm
                ' Covers failures outside row parsing, such as opening the file or building the
                ' groups.
                UIF.ShowErrorTip(GetLangString(enum_LangStr.文件打开错误), 1000)
            End Using

        End Try
    End Sub
End Class
