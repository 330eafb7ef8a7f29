' Runs the main window: a navigation tree of child pages, the saved window settings and theme, and
' a configuration that moves between memory, local .jsonc files and a remote module over HTTP.
' Leaving a page calls WriteValue to copy its controls into memory, and ReadValue copies memory
' back into the controls after new data arrives. A remote read or write runs on a background task
' that only sets msgStr, LoadConfigFlag and timer3Flag. Timer3, on the UI thread, then closes the
' progress dialog, refreshes the current page and shows the message. RWFlag blocks a second read
' or write while one is running.
Imports System.Configuration
Imports System.IO
Imports Newtonsoft.Json.Linq
Imports Sunny.UI

Public Class FrmMain
    ''' <summary>
    ''' Set to True on the UI thread by the read and write buttons before their task starts. It is
    ''' cleared in the task's Finally block or by the first Timer2 tick, whichever comes first.
    ''' </summary>
    Dim RWFlag As Boolean = False   '读写配置标记（为true表示正在读写配置，false表示读写完成）
    ''' <summary>
    ''' Written by ReadConfig on the worker thread after a successful LoadConfig, and consumed once
    ''' by Timer3_Tick. This lets the page refresh run on the UI thread instead of on the worker.
    ''' </summary>
    Dim LoadConfigFlag As Boolean = False   '读配置之后将一些控件作初始化
    '***********************************************************************************
    'Function:          FrmMain
    'Description:       FrmMain 初始化函数，用于初始化该函数的一些变量及加载配置文件
    'Calls:             none
    'Input:             none
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        If InitConfig() = False Then
            End
        End If

    End Sub
    ''' <summary>
    ''' Checks the user settings file first, because every My.Settings read below depends on it
    ''' being readable.
    ''' </summary>
    Private Sub FrmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '检查用户配置文件，损坏时删除
        Try
            ' Opening the per-user configuration parses the user settings file, which throws
            ' ConfigurationErrorsException if the file is corrupt. Deleting the file named in the
            ' exception lets the later My.Settings reads use their defaults instead of failing.
            System.Configuration.ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.PerUserRoamingAndLocal)
        Catch ex As ConfigurationErrorsException
            File.Delete(ex.Filename)
        End Try

        '加载软件设置信息
        lblTitle.ForeColor = Color.White

        ' Copies the saved settings into shared variables. ReadConfig and WriteConfig build their
        ' request address from RemoteIP and RemotePort.
        RemoteIP = My.Settings.RemoteIP
        RemotePort = CInt(My.Settings.RemotePort)
        Language = My.Settings.Language
        ' These port network values are only starting values; opening a file that has Ports
        ' replaces them.
        Port_IP = My.Settings.RemoteIP
        Port_Gateway = My.Settings.Gateway
        Port_SubnetMask = My.Settings.SubnetMask
        ' No suffix yet, because no file is open at startup.
        SetSystemTitle()

        ' Builds one context menu entry per popular Sunny.UI style. Each entry's Tag holds the
        ' style value, which UiContextMenuStrip1_ItemClicked casts back to UIStyle.
        Dim lstStyles As List(Of UIStyle) = UIStyles.PopularStyles

        For Each style As UIStyle In lstStyles
            Dim styleMenuItem As ToolStripMenuItem = New ToolStripMenuItem()
            styleMenuItem.Tag = UIStyles.Value(style)
            styleMenuItem.Text = Sunny.UI.EnumEx.DisplayText(style)
            UiContextMenuStrip1.Items.Add(styleMenuItem)
        Next

        '设置前一次的窗体样式
        Try
            ' The style is saved as an integer when the window closes. Any exception while
            ' restoring it falls back to style value 1.
            UiStyleManager1.Style = CType(My.Settings.Style, Sunny.UI.UIStyle)
        Catch ex As Exception
            UiStyleManager1.Style = CType(1, Sunny.UI.UIStyle)
        End Try

        ' Must run after Language is loaded above, because it rebuilds the tree and the button
        ' labels in that language.
        Linguister()

    End Sub

    '***********************************************************************************
    'Function:          FrmMain_FormClosing
    'Description:       软件关闭的时候执行的函数，主要作用是提示用户是否确定退出，
    '                   并记录窗口样式信息
    'Calls:             none
    'Input:             none
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Sub FrmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs for every close, including the quit button, which only calls Close. OK lets the
        ' window close, sets the shared SystemCloseFlag and saves the current style as an integer
        ' for FrmMain_Load to restore.
        Dim Msg_Back As MsgBoxResult = MsgBox(GetLangString(enum_LangStr.退出), MsgBoxStyle.Information + MsgBoxStyle.OkCancel, GetLangString(enum_LangStr.提示))
        If (Msg_Back = MsgBoxResult.Ok) Then
            e.Cancel = False
            SystemCloseFlag = True
            My.Settings.Style = CInt(UiStyleManager1.Style)
            My.Settings.Save()  '保存主窗体的样式信息
        ElseIf (Msg_Back = MsgBoxResult.Cancel) Then
            ' Cancel keeps the window open and leaves the settings unsaved.
            e.Cancel = True
        End If
    End Sub
    '***********************************************************************************
    'Function:          FrmMain_KeyDown
    'Description:       检测是否按下删除函数，删除对应的控件之间的关系
    'Calls:             PLC_Condition_Node.DeleteMyself
    '                   PLC_OUT_Node.DeleteMyself
    '                   PLC_Condition_Node.CurrentNode
    '                   PLC_OUT_Node.CurrentOUT
    'Input:             2：e.KeyValue 按下的键值
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Private Sub FrmMain_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Key handling applies only while page 8, the Frm_PLC page, is current.
        If CurrentpageIndex = 8 Then
            ' A node dragged while Ctrl is held is copied instead of moved.
            If e.KeyCode = Keys.ControlKey Then CtrlPressFlag = True
            ' Delete and Backspace act the same way. The selected condition node and the selected
            ' output node are checked separately, so one key press can delete both. Each reference
            ' is set to Nothing afterwards, so a second press deletes nothing more.
            If (e.KeyValue = Keys.Delete Or e.KeyValue = Keys.Back) Then
                If PLC_Condition_Node.CurrentNode IsNot Nothing Then
                    PLC_Condition_Node.CurrentNode.DeleteMyself()
                    PLC_Condition_Node.CurrentNode = Nothing
                End If

                If PLC_OUT_Node.CurrentOUT IsNot Nothing Then
                    PLC_OUT_Node.CurrentOUT.DeleteMyself()
                    PLC_OUT_Node.CurrentOUT = Nothing
                End If
            End If
        End If
    End Sub
    '***********************************************************************************
    'Function:          UiContextMenuStrip1_ItemClicked
    'Description:       改变扩展按钮的样式，并与主窗体匹配
    'Calls:             none
    'Input:             none
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Private Sub UiContextMenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles UiContextMenuStrip1.ItemClicked
        ' The Tag was filled with UIStyles.Value in FrmMain_Load, so the cast gives back the style
        ' that was chosen.
        UiStyleManager1.Style = CType(e.ClickedItem.Tag, Sunny.UI.UIStyle)
    End Sub

    '***********************************************************************************
    'Function:          AddTreeNode
    'Description:       主窗体的树形目录的初始化函数
    '                   1.执行清空树形目录并移除所有的子窗体
    '                   2.目录树结构选择第0项
    'Calls:             Aside.ClearAll 清空树形菜单
    '                   RemovePage 移除所有子窗体
    '                   Aside.CreateNode 创建新的选择项
    '                   Aside.SelectPage 选择某一项
    'Input:             none
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Public Sub AddTreeNode()
        ' Empties the tree and removes every page listed in Enum_PageIndex. After a language
        ' change, each page is therefore rebuilt from scratch with the new texts.
        Aside.ClearAll()
        For Each foo As Enum_PageIndex In [Enum].GetValues(GetType(Enum_PageIndex))
            RemovePage(foo)
        Next

        ' The numbers passed here are page indices that must match the Select Case in
        ' Aside_MenuItemClick. Menu order is not index order: PLC debugging (11) is listed before
        ' system settings (9).
        Aside.CreateNode(GetLangString(enum_LangStr.首页), 0)   '创建树形菜单的首页
        Aside.CreateNode(GetLangString(enum_LangStr.端口设置), 1)   '创建树形菜单的PortSet窗体
        Aside.CreateNode(GetLangString(enum_LangStr.设备设置), 2)   '创建树形菜单的DeviceSet窗体
        Aside.CreateNode(GetLangString(enum_LangStr.计算量), 3)   '创建树形菜单的VariableSet窗体
        Aside.CreateNode(GetLangString(enum_LangStr.模块), 4)   '创建树形菜单的ModuleSet窗体
        Aside.CreateNode(GetLangString(enum_LangStr.数据库设置), 5)
        Aside.CreateNode(GetLangString(enum_LangStr.配色设置), 6)
        Aside.CreateNode(GetLangString(enum_LangStr.设置量), 7)   '创建树形菜单的Configs窗体
        Aside.CreateNode(GetLangString(enum_LangStr.PLC), 8)
        Aside.CreateNode(GetLangString(enum_LangStr.PLC调试), 11)   '创建树形菜单的PLCMonitor窗体
        Aside.CreateNode(GetLangString(enum_LangStr.系统设置), 9)   '创建树形菜单的SystemSet窗体
        Aside.CreateNode(GetLangString(enum_LangStr.关于), 10)   '创建树形菜单的About窗体
        ' Puts the tree selection back on the home entry after the rebuild.
        Aside.SelectPage(0)
    End Sub
    '***********************************************************************************
    'Function:          CreateChildNode
    'Description:       创建新的节点项函数（此函数未使用）
    'Calls:             none
    'Input:             none
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Private Sub CreateChildNode(ByVal parent As TreeNode, ByVal pageIndex As Integer)

    End Sub

    '***********************************************************************************
    'Function:          Aside_MenuItemClick
    'Description:       主窗体的点击树形菜单的时候的调用函数，根据点击的树形菜单页面
    '                   选择子窗体
    'Calls:             SelectPage 显示某一子窗体
    '                   ExistPage 查找某一子窗体是否存在
    '                   AddPage 创建新的子窗体
    '                   CurrentPageWriteValue 把当前的子窗体的内容写入对应的内存变量
    '                   GetPage 获取某一子窗体
    'Input:             pageIndex:(Integer I) 子窗体的ID号
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Private Sub Aside_MenuItemClick(ByVal node As System.Windows.Forms.TreeNode, ByVal item As Sunny.UI.NavMenuItem, ByVal pageIndex As Integer) Handles Aside.MenuItemClick

        ' A repeated click on the current page is ignored, except for home (0). Home therefore
        ' still runs when CurrentpageIndex is already 0 but its page was removed, for example by
        ' AddTreeNode.
        If CurrentpageIndex = pageIndex And pageIndex <> 0 Then
            Exit Sub
        End If
        ' The PLC page (8) is neither written back nor closed when it is left, so it keeps its
        ' state. Every other page writes its controls to memory and is closed, so it is built
        ' again from memory on its next visit.
        If CurrentpageIndex <> 8 Then   '非PLC窗体时候执行
            '将当前窗体的内容写入其对应的内存变量中
            CurrentPageWriteValue()
            If GetPage(CurrentpageIndex) IsNot Nothing Then
                GetPage(CurrentpageIndex).Close()
            End If
        End If

        ' Pages are constructed only when they are not already present. The number given to
        ' AddPage is the same index that GetPage, SelectPage and CurrentpageIndex use later.
        If Not ExistPage(pageIndex) Then    '当前无页面的时候执行
            '添加新的子窗体
            Select Case pageIndex
                Case 0
                    AddPage(New Frm_Home(), pageIndex)                    '首页
                Case 1
                    AddPage(New Frm_PortSet(), pageIndex)                    '端口设置
                Case 2
                    AddPage(New Frm_DeviceSet(), pageIndex)                    '设备设置
                Case 3
                    AddPage(New Frm_VariableSet(), pageIndex)                    '计算量
                Case 4
                    AddPage(New Frm_ModuleSet(), pageIndex)                    '模件设置
                Case 5
                    AddPage(New Frm_DataSet(), pageIndex)                    '数据上传
                Case 6
                    AddPage(New Frm_ColorSet(), pageIndex)                    '颜色设定
                Case 7
                    AddPage(New Frm_Configs(), pageIndex)                    '设置量
                Case 8
                    AddPage(New Frm_PLC(), pageIndex)                    'PLC
                Case 9
                    AddPage(New Frm_SystemSet(), pageIndex)                    '系统设置
                Case 10
                    AddPage(New Frm_About(), pageIndex)                    '关于
                Case 11
                    AddPage(New Frm_PLCMonitor(), pageIndex)                    'PLC调试
            End Select
            ' Setting a different style and then the saved one makes the style manager apply the
            ' current style again, including to the page just added.
            Dim style = UiStyleManager1.Style
            UiStyleManager1.Style = UIStyle.Blue
            UiStyleManager1.Style = style
        End If
        SelectPage(pageIndex)
        ' Updated only after the page is shown. CurrentPageReadValue, CurrentPageWriteValue and
        ' the Delete key handling all act on this index.
        CurrentpageIndex = pageIndex
        lblTitle.Text = node.Text
    End Sub
    '***********************************************************************************
    'Function:          UiSymbolButton8_Click
    'Description:       关闭按钮，执行关闭窗体并退出（其中窗体退出前的提示操作在FrmMain_FormClosing中实现）
    'Calls:             Close 关闭窗体
    'Input:             none
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Private Sub UiSymbolButton8_Click(sender As Object, e As EventArgs) Handles UiSymbolButton8.Click
        ' The exit confirmation and saving the style happen in FrmMain_FormClosing, which Close
        ' triggers.
        Me.Close()
    End Sub
    '***********************************************************************************
    'Function:          UiSymbolButton10_MouseEnter
    'Description:       鼠标进入函数，用于鼠标进入的时候标识按钮改变颜色（未采用）
    'Calls:             none
    'Input:             none
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Private Sub UiSymbolButton10_MouseEnter(sender As Object, e As EventArgs)
        UiSymbolButton7.SymbolColor = UiSymbolButton7.SymbolHoverColor
        UiSymbolButton7.ForeColor = UiSymbolButton7.ForeHoverColor
    End Sub

    '***********************************************************************************
    'Function:          UiSymbolButton10_MouseLeave
    'Description:       鼠标离开函数，用于鼠标离开的时候标识按钮改变颜色（未采用）
    'Calls:             none
    'Input:             none
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Private Sub UiSymbolButton10_MouseLeave(sender As Object, e As EventArgs)
        UiSymbolButton7.SymbolColor = Color.White
        UiSymbolButton7.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Adds a new PLC page at index 8. CurrentPageReadValue then refreshes whichever page
    ''' CurrentpageIndex points to, which is this PLC page only when the index is already 8.
    ''' </summary>
    Public Sub addPLC()
        AddPage(New Frm_PLC, 8)
        CurrentPageReadValue()
    End Sub
    '***********************************************************************************
    'Function:          ReOpenPLCWindow
    'Description:       创建新的PLC窗体，用于刷新
    'Calls:             GetPage 获取一个子窗体
    '                   Close 关闭窗体
    '                   Dispose 关闭子窗体
    '                   AddPage 新增子窗体
    'Input:             none
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Private Sub ReOpenPLCWindow()
        Dim formPLC As UIPage
        formPLC = GetPage(8)
        ' The PLC page is replaced only if it exists. If it was never opened, nothing happens here
        ' and the page is built on its first visit from whatever is in memory by then.
        If formPLC IsNot Nothing Then
            formPLC.Close()
            formPLC.Dispose()
            formPLC = Nothing
            AddPage(New Frm_PLC, 8)
        End If
    End Sub
    '***********************************************************************************
    'Function:          UiSymbolButton7_Click
    'Description:       新建PLC的创建函数，用于创建的时候删除所有的信息
    'Calls:             ReOpenPLCWindow 创建新的PLC的窗体
    '                   InitConfig 初始化配置文件
    '                   SetSystemTitle 设置主窗口的标题
    '                   CurrentPageReadValue 更新当前的窗体中的控件内容
    'Input:             sender (Object I) 调用发送源的控件
    '                   e (EventArgs I) 调用发送源返回值：EventArgs
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Private Sub UiSymbolButton7_Click(sender As Object, e As EventArgs) Handles UiSymbolButton7.Click
        ' After OK, the PLC page is rebuilt and the configuration is reset with InitConfig.
        If MsgBox(GetLangString(enum_LangStr.新建), MsgBoxStyle.Information + MsgBoxStyle.OkCancel, GetLangString(enum_LangStr.提示)) = MsgBoxResult.Ok Then
            ReOpenPLCWindow()       '新建页面，会将当前的所有的信息清除
            InitConfig()            '初始化配置信息
            ' An empty file name makes the next Save fall through to Save As, so the new
            ' configuration can't overwrite the file that was open before.
            CurrentFileName = ""    '将当前的文件内容设置为空
            SetSystemTitle()        '设置主窗口的标题
            ' Switches the tree to home only while the page at index 11 exists.
            If GetPage(11) IsNot Nothing Then
                Aside.SelectPage(0)     '目录树切换到第0页（首页）
            End If

            ' Copies the reset values into the controls of the page that is currently shown.
            CurrentPageReadValue()      '更新当前的窗口中的控件内容
        End If
    End Sub
    '***********************************************************************************
    'Function:          UiSymbolButton3_Click
    'Description:       打开配置文件，并将打开后的配置信息加载到内存中
    'Calls:             OpenConfig 打开配置文件
    '                   ReOpenPLCWindow   刷新PLC窗体
    '                   GetLangString 获取多国语言中预设的字符
    'Input:             sender (Object I) 调用发送源的控件
    '                   e (EventArgs I) 调用发送源返回值：EventArgs
    '------------------------------------------------------------------------
    'Output:            CurrentFileName 修改成配置文件的存储目录
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        Try

            ' The Using block disposes the dialog on every path, including the early Exit Sub.
            Using OpenFileDialog1 As New OpenFileDialog
                With OpenFileDialog1
                    .Filter = "Config(*.jsonc)|*.jsonc"
                    Dim result = OpenFileDialog1.ShowDialog()
                    If result = DialogResult.OK Then
                        ' If OpenConfig returns False, the method returns before anything else
                        ' changes, so the file name, title and pages stay as they were.
                        Dim loadConfigResult = OpenConfig(.FileName)
                        If loadConfigResult = False Then
                            Exit Sub
                        End If

                        ' The PLC page is rebuilt after the new configuration is in memory, so it
                        ' shows the loaded data.
                        ReOpenPLCWindow()       '刷新PLC窗体

                        CurrentFileName = .FileName
                        LoadPLCFlag = True          '设置读取标识位，可以加载PLC页面的内容
                        ' The network fields come from the sixth entry of Ports (index 5). A list
                        ' with fewer than six entries throws here, and the Catch below turns that
                        ' into the file-open error tip.
                        If BigConfig.Ports IsNot Nothing Then
                            Port_IP = BigConfig.Ports(5).address
                            Port_SubnetMask = BigConfig.Ports(5).mask
                            Port_Gateway = BigConfig.Ports(5).gateway
                        End If
                        CurrentPageReadValue()              '将当前的页面的内容更新
                        ' The title gets the opened path as a suffix, for example " -
                        ' [D:\cfg\Config.jsonc]".
                        SetSystemTitle(" - [" + .FileName + "]")
                    End If
                End With
            End Using
        Catch ex As Exception
            ' A temporary UIForm is created only to show the tip for 1000 ms and is disposed right
            ' after.
            Using mForm As New UIForm
                mForm.ShowErrorTip(GetLangString(enum_LangStr.文件打开错误), 1000, False)
            End Using
        End Try


    End Sub
    '***********************************************************************************
    'Function:          CurrentPageReadValue
    'Description:       更新当前的窗体中的控件的内容
    'Calls:             GetPage 获取页面
    '                   ReadValue 将内存变量的值更新到控件中
    'Input:             none
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Public Sub CurrentPageReadValue()
        ' DirectCast passes Nothing through unchanged, so when no page is registered at
        ' CurrentpageIndex the call does nothing. A page that does not derive from BaseFrm throws
        ' InvalidCastException.
        Dim page = DirectCast(GetPage(CurrentpageIndex), BaseFrm)
        If page IsNot Nothing Then
            page.ReadValue()
        End If
    End Sub

    '***********************************************************************************
    'Function:          CurrentPageWriteValue
    'Description:       将窗体中的控件的值更新到内存变量中
    'Calls:             GetPage 获取页面
    '                   WriteValue 将窗体上的控件变量更新到对应的内存中
    'Input:             none
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Public Sub CurrentPageWriteValue()
        ' Counterpart of CurrentPageReadValue: it moves data the other way, from the controls into
        ' memory.
        Dim page = DirectCast(GetPage(CurrentpageIndex), BaseFrm)
        If page IsNot Nothing Then
            page.WriteValue()
        End If
    End Sub
    '***********************************************************************************
    'Function:          UiSymbolButton4_Click
    'Description:       保存当前的配置文件，保存在之前打开过的文件，如果之前没有打开过文件，
    '                   就执行另存为操作（和点击配置另存为按钮一样）
    'Calls:             SaveConfig 保存配置文件中的内容
    '                   My.Computer.FileSystem.WriteAllText 写文件
    '                   UIForm.ShowSuccessTip 显示成功提示
    '                   UIForm.ShowErrorTip 显示失败提示
    'Input:             sender (Object I) 调用发送源的控件
    '                   e (EventArgs I) 调用发送源返回值：EventArgs
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        Try
            ' Edits still on screen are flushed into memory first, so SaveConfig includes them.
            CurrentPageWriteValue()         '将当前窗体的内容写入内存中
            If CurrentFileName = "" Then    '如果当前未打开过文件就执行另存为操作
                ' Save As runs its own handler, which flushes again, asks for a file name and
                ' shows its own success or error tip.
                UiSymbolButton5.PerformClick()
                Exit Sub
            End If
            Dim Str As String = SaveConfig()        '保存配置文件的内容
            ' The final False argument overwrites the file instead of appending to it.
            My.Computer.FileSystem.WriteAllText(CurrentFileName, Str, False)       '写入到文件中
            Using mForm As New UIForm
                mForm.StartPosition = FormStartPosition.CenterScreen
                mForm.ShowSuccessTip(GetLangString(enum_LangStr.保存成功), 1000, False)
            End Using
        Catch ex As Exception
            Using mForm As New UIForm
                mForm.StartPosition = FormStartPosition.CenterScreen
                mForm.ShowErrorTip(GetLangString(enum_LangStr.保存失败), 1000, False)
            End Using
        End Try
    End Sub

    '***********************************************************************************
    'Function:          UiSymbolButton5_Click
    'Description:       配置另存为文件
    'Calls:             SaveConfig 存储配置文件
    '                   My.Computer.FileSystem.WriteAllText 存储文件
    '                   UIForm.ShowSuccessTip 显示成功提示
    '                   UIForm.ShowErrorTip 显示失败提示
    '                   GetLangString 获取多国语言中预设的字符
    'Input:             sender (Object I) 调用发送源的控件
    '                   e (EventArgs I) 调用发送源返回值：EventArgs
    '------------------------------------------------------------------------
    'Output:            CurrentFileName 修改成sfile.FileName
    '------------------------------------------------------------------------
    'Return:            none
    '------------------------------------------------------------------------
    'Others:            none
    '***********************************************************************************
    Private Sub UiSymbolButton5_Click(sender As Object, e As EventArgs) Handles UiSymbolButton5.Click
        Try
            CurrentPageWriteValue()         '将当前窗体的内容写入内存中
            Using sfile As New SaveFileDialog
                With sfile
                    ' The dialog suggests "Config" as the file name and offers only *.jsonc files.
                    .FileName = "Config"

                    .Filter = "Config(*.jsonc)|*.jsonc"
                    Dim result = sfile.ShowDialog()
                    If result = DialogResult.OK Then
                        Dim Str As String = SaveConfig()     '保存配置文件内容
                        ' The file name and title change only after the write succeeds. Cancelling
                        ' the dialog or a failed write leaves CurrentFileName as it was.
                        My.Computer.FileSystem.WriteAllText(.FileName, Str, False)    '将文件写入到文件中
                        CurrentFileName = .FileName         '设置当前的文件名字
                        SetSystemTitle(" - [" + .FileName + "]")
                        Using mForm As New UIForm
                            mForm.StartPosition = FormStartPosition.CenterScreen
                            mForm.ShowSuccessTip(GetLangString(enum_LangStr.保存成功), 1000, False)
                        End Using
                    End If
                End With
            End Using
        Catch ex As Exception
            Using mForm As New UIForm
                mForm.StartPosition = FormStartPosition.CenterScreen
                mForm.ShowErrorTip(GetLangString(enum_LangStr.保存失败), 1000, False)
            End Using
        End Try
    End Sub
    '***********************************************************************************
    'Function:          UiTabControl1_SelectedIndexChanged
    'Description:       选择子窗口的时候执行的函数，已废弃
    'Calls:             none
    'Input:             none
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Private Sub UiTabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UiTabControl1.SelectedIndexChanged

    End Sub
    '***********************************************************************************
    'Function:          UiSymbolButton6_Click
    'Description:       点击软件设置的时候执行的函数
    'Calls:             ShowDialog 显示窗体ShowDialog
    '                   Close 关闭窗体
    'Input:             sender (Object I) 调用发送源的控件
    '                   e (EventArgs I) 调用发送源返回值：EventArgs
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Private Sub UiSymbolButton6_Click(sender As Object, e As EventArgs) Handles UiSymbolButton6.Click
        ' Uses the form's default instance. ShowDialog blocks until the settings window is
        ' dismissed, and Close then releases it.
        Frm_SoftSet.ShowDialog()
        Frm_SoftSet.Close()

    End Sub

    '***********************************************************************************
    'Function:          Linguister
    'Description:       选择具体的语言种类，不同的语言对应的按键的文字替换
    'Calls:             AddTreeNode 添加树形目录
    'Input:             none
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Public Sub Linguister()
        ' Rebuilds the tree before the button labels change. The tree texts come from
        ' GetLangString, so they follow the current language too.
        AddTreeNode()
        ' Language 0 gives simplified Chinese labels and _Language.繁体中文 gives traditional Chinese.
        ' Any other value falls back to English.
        Select Case Language
            Case 0     '中文
                uiSymbolButton1.Text = "读配置"
                UiSymbolButton2.Text = "写配置"
                UiSymbolButton7.Text = "新建配置"
                UiSymbolButton3.Text = "打开配置"
                UiSymbolButton4.Text = "保存配置"
                UiSymbolButton5.Text = "配置另存为"
                UiSymbolButton6.Text = "设置"
                UiSymbolButton8.Text = "退出"
            Case _Language.繁体中文     '繁体中文
                uiSymbolButton1.Text = "讀配置"
                UiSymbolButton2.Text = "寫配置"
                UiSymbolButton7.Text = "新建配置"
                UiSymbolButton3.Text = "打開配置"
                UiSymbolButton4.Text = "保存配置"
                UiSymbolButton5.Text = "配置另存為"
                UiSymbolButton6.Text = "設置"
                UiSymbolButton8.Text = "退出"
            Case Else                  '英语
                uiSymbolButton1.Text = "Read"
                UiSymbolButton2.Text = "Write"
                UiSymbolButton7.Text = "New"
                UiSymbolButton3.Text = "Open"
                UiSymbolButton4.Text = "Save"
                UiSymbolButton5.Text = "Save as"
                UiSymbolButton6.Text = "Set"
                UiSymbolButton8.Text = "Quit"

        End Select

    End Sub
    '***********************************************************************************
    'Function:          uiSymbolButton1_Click
    'Description:       读配置按钮的单击运行函数
    '                   检测RWFlag的值（为true表示正在读写，为false表示已经读写完成），
    '                   如果已经读写完成的时候就执行配置文件的读取操作
    'Calls:             ReadConfig 读取配置文件
    '                   FrmProcessShow 显示进度条
    'Input:             sender (Object I) 调用发送源的控件
    '                   e (EventArgs I) 调用发送源返回值：EventArgs
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click
        ' Ignores the click while a read or write is still running. The flag is set on the UI
        ' thread before the task starts, so a fast second click is also refused.
        If (Not RWFlag) Then        '表示之前不是读写状态
            RWFlag = True
            ' Timer2 acts as a one-shot timeout. Its first tick clears RWFlag even if the task has
            ' not finished.
            Timer2.Enabled = True
            ' ReadConfig runs on a thread-pool thread. It touches no controls and reports back
            ' only through msgStr, LoadConfigFlag and timer3Flag.
            Task.Factory.StartNew(Sub() ReadConfig())
            ' ShowDialog blocks this handler, but its modal loop keeps processing messages, so
            ' Timer2 and Timer3 still tick and Timer3 can close the dialog.
            FrmProcessShow(GetLangString(enum_LangStr.正在读配置))
        End If

    End Sub


    '***********************************************************************************
    'Function:          ReadConfig
    'Description:       读配置文件，根据读取配置的返回值来执行不同的操作
    'Calls:             LoadConfig 解析并加载配置文件到内存中
    'Input:             none
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Private Sub ReadConfig()
        Dim str = ""
        Try
            str = GetHTTPDataArrived(New UriBuilder(Uri.UriSchemeHttp, RemoteIP, RemotePort).Uri, "")
            ' When ReadConfigOK is False, the text that the call returned is shown to the user as
            ' the message.
            If ReadConfigOK = True Then
                Dim oJson = JObject.Parse(str)
                Dim myobject = oJson.ToObject(Of _jData)()      'json文件转换为结构体
                ' A code of 0 from the module means failure, so its msg is shown and nothing is
                ' loaded. The Finally block still runs after Exit Sub.
                If myobject.code = 0 Then   '返回0表示错误
                    msgStr = myobject.msg
                    Exit Sub
                End If

                ' The data node is turned back into JSON text because LoadConfig parses a string.
                If LoadConfig(myobject.data.ToString) Then  '装载配置
                    msgStr = GetLangString(enum_LangStr.读取成功)

                    CurrentFileName = ""        '将CurrentFileName设置为空，因为内存中的值和文件中的不一致
                    LoadConfigFlag = True    '设置读取数据的flag，将控件与内部变量关联
                Else
                    msgStr = GetLangString(enum_LangStr.读取配置失败)
                    Exit Sub
                End If
            Else
                msgStr = str
            End If
        Catch ex As Exception
            ' The message is whatever str held when the exception occurred: the raw reply if one
            ' arrived, otherwise the empty string set above.
            msgStr = str
            Exit Sub
        Finally
            ' Runs on every path, including each Exit Sub and each exception, so Timer3 is always
            ' signalled and the read and write buttons are freed.
            RWFlag = False
            timer3Flag = True
        End Try

    End Sub
    '***********************************************************************************
    'Function:          UiSymbolButton2_Click
    'Description:       写配置单击函数，如果此时不是读写状态的时候就弹出确认框，
    '                   确认后更新内存中的值，设置状态为读写，并启动写操作
    'Calls:             CurrentPageWriteValue 更新当前的页面，将控件中的内容读取到内存中
    '                   FrmProcessShow 显示进度条
    'Input:             sender (Object I) 调用发送源的控件
    '                   e (EventArgs I) 调用发送源返回值：EventArgs
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        If (Not RWFlag) Then
            ' Writing needs an explicit OK, and nothing changes on Cancel.
            If MsgBox(GetLangString(enum_LangStr.确认将配置写入模块_非专业人员请勿操作), MsgBoxStyle.Information + MsgBoxStyle.OkCancel, GetLangString(enum_LangStr.提示)) = MsgBoxResult.Ok Then
                RWFlag = True
                Timer2.Enabled = True       '定时器使能
                ' The controls are flushed before the task starts, so SaveConfig on the worker
                ' thread serializes the edits on screen.
                CurrentPageWriteValue()     '更新页面内容到内存变量中
                Task.Factory.StartNew(Sub() WriteConfig())
                Dim Str As String = GetLangString(enum_LangStr.正在写配置)
                FrmProcessShow(Str)
            End If
        End If
    End Sub
    '***********************************************************************************
    'Function:          WriteConfig
    'Description:       写配置
    'Calls:             SaveConfig 生成配置文件内容
    '                   PostHTTPData 通过HTTP将配置写入模块
    '                   JObject.Parse 将json类型解析成一个结构
    '                   ToObject 转移到对象中
    '                   GetLangString 获取多国语言中预设的字符
    'Input:             none
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Private Sub WriteConfig()

        Dim str = ""
        Try
            ' Serializes the in-memory configuration and posts it to the same address that
            ' ReadConfig uses.
            Dim configstr = SaveConfig()
            str = PostHTTPData(New UriBuilder(Uri.UriSchemeHttp, RemoteIP, RemotePort).Uri, configstr)
            Dim oJson = JObject.Parse(str)
            Dim myobject = oJson.ToObject(Of _jData)()
            ' For a write, code 1 means success and any other code shows the module's msg.
            ' ReadConfig treats only code 0 as failure.
            If myobject.code = 1 Then
                msgStr = GetLangString(enum_LangStr.写入成功)
            Else
                msgStr = myobject.msg
            End If
        Catch ex As Exception
            ' A reply that cannot be parsed is shown as raw text. If no reply arrived at all, the
            ' message is empty.
            msgStr = str
            Exit Sub
        Finally
            RWFlag = False
            timer3Flag = True
        End Try

    End Sub

    Private Sub Aside_KeyDown(sender As Object, e As KeyEventArgs) Handles Aside.KeyDown
        ' Arrow key presses in the navigation tree are marked as handled.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down _
        Or e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Then
            e.Handled = True
        End If
    End Sub

    Private Sub TLMHMU15N_EMS_Click(sender As Object, e As EventArgs)
        If MsgBox(GetLangString(enum_LangStr.新建), MsgBoxStyle.Information + MsgBoxStyle.OkCancel, GetLangString(enum_LangStr.提示)) = MsgBoxResult.Ok Then
            InitConfig()
            CurrentFileName = ""
            SetSystemTitle()

            CurrentPageReadValue()
        End If
    End Sub

    Private Sub TLMHMU8N_EMS_Click(sender As Object, e As EventArgs)
        If MsgBox(GetLangString(enum_LangStr.新建), MsgBoxStyle.Information + MsgBoxStyle.OkCancel, GetLangString(enum_LangStr.提示)) = MsgBoxResult.Ok Then
            InitConfig()
            CurrentFileName = ""
            SetSystemTitle()
            CurrentPageReadValue()
        End If
    End Sub
    '***********************************************************************************
    'Function:          SetSystemTitle
    'Description:       设置主窗体标题
    'Calls:             none
    'Input:             none
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Public Sub SetSystemTitle(Optional str As String = "")
        Text = APPTitle + " V" + Application.ProductVersion + str
    End Sub
    Private Sub FrmMain_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Pairs with FrmMain_KeyDown: the copy-on-drag mode lasts only while Ctrl is held.
        If e.KeyCode = Keys.ControlKey Then CtrlPressFlag = False
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' The timer disables itself, so it fires once per read or write. It frees RWFlag for the
        ' next operation even when no reply has come back.
        Timer2.Enabled = False      '长时间未收到返回值，说明通信故障
        RWFlag = False
    End Sub

    '***********************************************************************************
    'Function:          Timer3_Tick
    'Description:       定时器，用于及时获取进度条（此处为命令）的状态
    'Calls:             Close
    '                   UIPage
    'Input:             none
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Dim msgStr As String
    ''' <summary>
    ''' The worker sets this in its Finally block and Timer3 polls it on the UI thread. msgStr
    ''' carries the text to show with it.
    ''' </summary>
    Dim timer3Flag As Boolean

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        ' The flag is checked and cleared in one step, so each finished operation is reported only
        ' once.
        If timer3Flag Then
            timer3Flag = False
            ' The progress form is shrunk and moved off screen before it is closed. FrmProcessShow
            ' sets the size back to 376 by 186 the next time it opens.
            FrmProcess.Width = 0
            FrmProcess.Height = 0
            FrmProcess.Top = -20
            FrmProcess.Close()
            ' Only a successful remote read sets LoadConfigFlag. Clearing it first means a later
            ' write does not reload the page again.
            If LoadConfigFlag Then
                LoadConfigFlag = False  '防止多次调用
                LoadPLCFlag = True
                ' Refreshes the current page's controls from the configuration that was just
                ' loaded.
                Dim page As BaseFrm = CType(GetPage(CurrentpageIndex), BaseFrm)
                page.ReadValue()

                ' The title loses its file suffix because ReadConfig cleared CurrentFileName.
                SetSystemTitle()
            End If

            ' The result is shown only after the progress dialog has closed, so the message box is
            ' not hidden behind it.
            MsgBox(msgStr, MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
        End If


    End Sub
    '***********************************************************************************
    'Function:          FrmProcessShow
    'Description:       显示进度条窗体，同时将进度条窗体的名字更新成需要的字符串
    'Calls:             ShowDialog 显示窗体ShowDialog
    'Input:             infoStr - (String I) 进度条窗体中Label显示的内容
    '------------------------------------------------------------------------
    'Output:            none
    'Return:            none
    'Others:            none
    '***********************************************************************************
    Public Sub FrmProcessShow(infoStr As String)
        ' Sets the size that Timer3_Tick shrank to zero back to normal before the form is shown
        ' again.
        FrmProcess.Width = 376
        FrmProcess.Height = 186
        FrmProcess.Label1.Text = infoStr
        ' Modal: this call returns only when Timer3_Tick closes the form after the worker signals
        ' through timer3Flag.
        FrmProcess.ShowDialog()
    End Sub
End Class
