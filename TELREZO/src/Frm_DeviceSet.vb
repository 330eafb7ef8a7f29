''' <summary>
''' Edits the device list in BigConfig.Devices by showing each device as a UC_Device control inside
''' UiFlowLayoutPanel1. Each time the form becomes visible it rebuilds the panel from the config
''' with ReadValue, and the Finalize handler copies the panel back with WriteValue unless
''' SystemCloseFlag is set or the last load failed. Adding, importing and deleting devices change
''' only the panel; BigConfig.Devices is rewritten only by WriteValue. After each add or import,
''' changeComboItem rebuilds every device's UiComboBox3 from the current ids. New ids are always one
''' more than the highest id in the panel.
''' </summary>
Public Class Frm_DeviceSet
    Implements BaseFrm

    ''' <summary>
    ''' Set when ReadValue throws, so WriteValue will not overwrite BigConfig.Devices with a panel
    ''' that was only partly loaded.
    ''' </summary>
    Private loadFailed As Boolean

    Private Sub Frm_PortSet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UiFlowLayoutPanel1.RectSides = ToolStripStatusLabelBorderSides.None
    End Sub

    Private Sub Frm_PortSet_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        ' Reloads on every show, so the panel and button texts match the current config and
        ' language each time.
        If Me.Visible Then
            Linguister()
            '加载数据
            ReadValue()
        End If
    End Sub

    Private Sub Frm_PortSet_Finalize(sender As Object, e As EventArgs) Handles MyBase.Finalize
        ' When SystemCloseFlag is set, nothing is written back.
        If (SystemCloseFlag) Then Exit Sub
        '窗体消亡的时候，保存数据
        WriteValue()
    End Sub

    '新添加一个设备 ，点击+号按钮时
    Private Sub uiSymbolButton1_Click(sender As Object, e As EventArgs) Handles uiSymbolButton1.Click
        Dim device = New UC_Device
        device.UiTitlePanel1.SetStyle(FrmMain.UiStyleManager1.Style)
        device.UiComboBox1.SelectedIndex = 0
        ' For example, with devices 1 and 4 in the panel the new device gets 5, and with an empty
        ' panel it gets 1.
        device.device.id = GetMaxId() + 1
        device.uiFLP = UiFlowLayoutPanel1
        device.frmdset = Me
        device.UiComboBox2.SelectedIndex = 0
        UiFlowLayoutPanel1.Add(device)
        ' Rebuilds the combos so every device, including the new one, can pick the new id.
        changeComboItem()
    End Sub

    Public Sub changeComboItem()
        ' The first entry is a localized "none" placeholder, so index 0 normally means no
        ' selection.
        Dim idlist As New List(Of String)
        Select Case Language
            Case _Language.简体中文
                idlist.Add("无")
            Case _Language.繁体中文
                idlist.Add("無")
            Case Else
                idlist.Add("None")
        End Select


        For Each con In UiFlowLayoutPanel1.FlowLayoutPanel.Controls
            If TypeOf con Is UC_Device Then
                Dim ucdh As UC_Device = con
                idlist.Add(ucdh.device.id)
            End If
        Next

        For Each con In UiFlowLayoutPanel1.FlowLayoutPanel.Controls
            If TypeOf con Is UC_Device Then
                Dim ucdh As UC_Device = con
                ucdh.UiComboBox3.Items.Clear()
                For Each key In idlist
                    ' Skips the device's own id. Val of the placeholder text is 0, so a device
                    ' with id 0 also loses the placeholder. With ids 1, 2 and 3, device 2 gets
                    ' [None, 1, 3].
                    If Val(key) <> ucdh.device.id Then
                        ucdh.UiComboBox3.Items.Add(key)
                    End If

                Next
                '为了防止原来的选中项失效，利用Tag储存了原来选择的项在新的下拉框里面，然后设置选中项
                Dim stag As String = ucdh.UiComboBox3.Tag
                ' With no stored Tag, index 0 is chosen. That is the placeholder, or the first
                ' other id if the placeholder was skipped.
                If stag Is Nothing Then
                    ucdh.UiComboBox3.SelectedIndex = 0
                    Continue For
                End If
                ' Ids were added as strings, so the string Tag matches them. A Tag naming a device
                ' that no longer exists falls back to index 0.
                If ucdh.UiComboBox3.Items.Contains(stag) Then
                    ucdh.UiComboBox3.SelectedItem = stag
                Else
                    ucdh.UiComboBox3.SelectedIndex = 0
                End If
            End If
        Next
    End Sub

    Private Function GetMaxId() As Integer
        ' Returns 0 when the panel has no UC_Device controls.
        GetMaxId = 0
        For Each con In UiFlowLayoutPanel1.FlowLayoutPanel.Controls
            If TypeOf con Is UC_Device Then
                Dim ucdh As UC_Device = con
                If ucdh.device.id > GetMaxId Then
                    GetMaxId = ucdh.device.id
                End If
            End If
        Next
    End Function


    Public Sub ReadValue() Implements BaseFrm.ReadValue
        loadFailed = False
        Try
            ' The panel is emptied first. If the config is Nothing or empty, the panel stays empty
            ' and loadFailed stays False, so a later WriteValue stores an empty array.
            ClearControls(UiFlowLayoutPanel1.FlowLayoutPanel.Controls)
            If BigConfig.Devices Is Nothing Then Exit Sub
            If BigConfig.Devices.Length = 0 Then Exit Sub

            Dim ucdlist As New List(Of UC_Device)
            For i = 0 To BigConfig.Devices.Length - 1
                Dim ucd = New UC_Device
                ucd.UiTitlePanel1.SetStyle(FrmMain.UiStyleManager1.Style)
                ucd.device = BigConfig.Devices(i)
                ucd.uiFLP = UiFlowLayoutPanel1
                ucd.frmdset = Me
                ucd.ReadValue()
                ucdlist.Add(ucd)
            Next

            '界面刷新放在最后统一刷新，增加初始化速度
            UiFlowLayoutPanel1.FlowLayoutPanel.AutoScroll = False
            ' All controls are added in one batch while AutoScroll is off. Timer1 turns scrolling
            ' back on afterwards.
            UiFlowLayoutPanel1.FlowLayoutPanel.Controls.AddRange(ucdlist.ToArray)
            changeComboItem() '修改下拉框选项
            ' Defers the scroll reset until the timer's first tick, after the batch has been
            ' added.
            Timer1.Enabled = True

        Catch ex As Exception
            loadFailed = True
            MsgBox("LoadData Error", MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))

        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Disabling the timer first makes it fire only once per load.
        Timer1.Enabled = False
        '设置了自动滚动，然后立刻置顶，否者会导致自动滚动失效
        UiFlowLayoutPanel1.FlowLayoutPanel.VerticalScroll.Value = 0
        UiFlowLayoutPanel1.FlowLayoutPanel.AutoScroll = True
    End Sub

    Public Sub WriteValue() Implements BaseFrm.WriteValue
        If loadFailed Then Exit Sub
        Try
            ' The array is sized to the panel's control count. UC_Device controls fill the slots
            ' in panel order, and deviceCount starts at 0.
            ReDim BigConfig.Devices(UiFlowLayoutPanel1.FlowLayoutPanel.Controls.Count - 1)
            Dim deviceCount As Integer

            For Each con In UiFlowLayoutPanel1.FlowLayoutPanel.Controls
                If TypeOf con Is UC_Device Then
                    Dim ucdh As UC_Device = con
                    ' Pulls the control's edits into its device object before that object is
                    ' stored in the config.
                    ucdh.WriteValue()
                    BigConfig.Devices(deviceCount) = ucdh.device
                    deviceCount += 1
                End If
            Next
        Catch ex As Exception
            MsgBox("WriteValue Error", MsgBoxStyle.Information, Mod_Language.GetLangString(enum_LangStr.提示))
        End Try
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim handleParam As CreateParams = MyBase.CreateParams
            ' Sets the Win32 WS_EX_COMPOSITED style, which paints the form and its child controls
            ' double-buffered to reduce flicker.
            handleParam.ExStyle = handleParam.ExStyle Or &H2000000
            Return handleParam
        End Get
    End Property

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        If MsgBox(GetLangString(enum_LangStr.确定删除吗), MsgBoxStyle.Information + MsgBoxStyle.OkCancel, GetLangString(enum_LangStr.提示)) = MsgBoxResult.Ok Then
            ' Runs only after OK is confirmed. UnBindAllComputation is called while the device
            ' controls still exist, then they are removed. The config keeps the old devices until
            ' WriteValue runs.
            Call UnBindAllComputation()
            UiFlowLayoutPanel1.FlowLayoutPanel.Controls.Clear()
        End If
    End Sub

    Private Sub Linguister()
        Select Case Language
            Case _Language.简体中文
                uiSymbolButton1.Text = "添加设备"
                UiSymbolButton2.Text = "删除全部"
            Case _Language.繁体中文
                uiSymbolButton1.Text = "添加設備"
                UiSymbolButton2.Text = "刪除全部"
            Case Else
                uiSymbolButton1.Text = "  Add"
                UiSymbolButton2.Text = "Delete All"
        End Select
    End Sub

    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        Try
            Using opf As New OpenFileDialog
                With opf
                    .Filter = "(*.jdev)|*.jdev"
                    If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                        ' Any read or JSON parse failure lands in the Catch block, which shows an
                        ' error tip and adds nothing.
                        Dim devJson = Newtonsoft.Json.Linq.JObject.Parse(My.Computer.FileSystem.ReadAllText(.FileName))
                        Dim dev As _Device = devJson.ToObject(Of _Device)()
                        ' The id from the file is discarded so it cannot clash. With a highest
                        ' panel id of 4, the imported device becomes 5.
                        dev.id = GetMaxId() + 1

                        ' Handle Computations import
                        If dev.computations IsNot Nothing Then
                            ' Import Computation object
                            Dim allComputations = New List(Of _Computation)()
                            Dim allcomputationIds = New List(Of Integer)()
                            If BigConfig.Computations IsNot Nothing Then
                                allComputations.AddRange(BigConfig.Computations)
                            End If

                            ' Imported computations are renumbered after the highest existing
                            ' computation id. If that id is 7 and two computations are imported,
                            ' they become 8 and 9, the device's computationIds become [8, 9], and
                            ' each computation's deviceId points to the new device. Unlike the
                            ' device itself, they are written to BigConfig.Computations at once.
                            Dim computationIndex = GetComputationsMaxId() + 1
                            For Each comp In dev.computations
                                comp.id = computationIndex
                                comp.deviceId = dev.id
                                allcomputationIds.Add(computationIndex)
                                allComputations.Add(comp)
                                computationIndex += 1
                            Next

                            BigConfig.Computations = allComputations.ToArray()
                            dev.computationIds = allcomputationIds.ToArray()
                        End If

                        ' Create and add device control
                        Dim device = New UC_Device
                        device.UiTitlePanel1.SetStyle(FrmMain.UiStyleManager1.Style)
                        device.device = dev
                        device.frmdset = Me
                        device.ReadValue()  ' 加载数据
                        UiFlowLayoutPanel1.Add(device)
                        device.uiFLP = UiFlowLayoutPanel1
                        changeComboItem() ' 修改下拉框选项
                    End If
                End With
            End Using
        Catch ex As Exception
            ' A temporary UIForm is used only to show the error tip for 1000 ms.
            Using opf As New Sunny.UI.UIForm
                opf.ShowErrorTip(GetLangString(enum_LangStr.文件打开错误), 1000, False)
            End Using
        End Try

    End Sub
End Class
