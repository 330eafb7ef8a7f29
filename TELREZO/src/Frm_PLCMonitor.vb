Imports Newtonsoft.Json.Linq

''' <summary>
''' The PLC monitor (page 11): tiles for the flags, timers, cycle timers, computations and settings,
''' updated each second from the controller's live data while the page is shown.
''' </summary>
Public Class Frm_PLCMonitor
    Implements BaseFrm

    ''' <summary>
    ''' Settings from every config group, flattened in group order; this is also the order of the
    ''' tiles in FlpConfig and the list handed to Frm_PLC_Search.
    ''' </summary>
    Private configList As New List(Of _Computation)
    ' This page's poll loop runs while it is set; a page that is left or closed ends its own loop.
    Private polling As Boolean

    Private Sub Frm_PLCMonitor_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            ' Each time the page is shown, the tiles are rebuilt and polling is started, or kept
            ' running if the loop is still going.
            ReadValue()
            StartPolling()
        End If
    End Sub

    Private Sub Frm_PLCMonitor_Finalize(sender As Object, e As EventArgs) Handles MyBase.Finalize
        ' Both the shared ReadLiveFlag and this page's polling flag are cleared, so the loop stops
        ' at its next check.
        ReadLiveFlag = False
        polling = False
    End Sub

    Private Sub Frm_PLCMonitor_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ReadLiveFlag = False
        polling = False
    End Sub

    ''' <summary>
    ''' Polls /live on a worker while this page is shown; the tiles follow on the UI thread. A failed
    ''' poll drops the last reading and says, once per outage, that the controller is not connected.
    ''' </summary>
    Private Sub StartPolling()
        ' ReadLiveFlag is set even when a loop already runs, so a page shown again keeps its loop
        ' going.
        ReadLiveFlag = True
        ' A second call never starts a second loop.
        If polling Then Exit Sub
        polling = True
        Task.Run(Sub()
                     Dim offline = False
                     While ReadLiveFlag AndAlso polling
                         ' The URL is built from RemoteIP, RemotePort and RouterLive, with
                         ' backslashes turned into slashes.
                         Dim s = GetLiveData(New UriBuilder(Uri.UriSchemeHttp, RemoteIP, RemotePort, RouterLive.Replace("\", "/")).Uri)
                         If ReadLiveOk AndAlso s <> "" Then
                             Try
                                 ' A reply that fails to parse is ignored, keeping the previous
                                 ' LiveData and leaving offline unchanged.
                                 LiveData = JObject.Parse(s).ToObject(Of _LiveData)()
                                 offline = False
                                 ' Tile updates are posted to the UI thread, because this code
                                 ' runs on a worker.
                                 If Not IsDisposed Then BeginInvoke(New Action(AddressOf ShowLive))
                             Catch
                             End Try
                         ElseIf Not offline AndAlso polling Then
                             ' Only the first failure after a good reading clears the data and
                             ' shows the tip; offline suppresses repeats until a reading succeeds.
                             offline = True
                             LiveData = Nothing
                             If Not IsDisposed Then BeginInvoke(New Action(AddressOf ShowOffline))
                         End If
                         ' The loop checks its flags once per pass, so stopping can take up to a
                         ' second plus the time of the request.
                         Threading.Thread.Sleep(1000)
                     End While
                 End Sub)
    End Sub

    ''' <summary>The tiles as the page first shows them, and a tip that the controller is not connected.</summary>
    Private Sub ShowOffline()
        ReadValue()
        FrmMain.ShowErrorTip(GetLangString(enum_LangStr.未连接), 3000)
    End Sub

    Sub ReadValue() Implements BaseFrm.ReadValue
        TabFlag.Text = GetLanStr("标志", "Flags", "標誌")
        TabTimer.Text = GetLanStr("定时器", "Timers", "定時器")
        TabCycTimer.Text = GetLanStr("周期定时器", "Cycle timers", "週期定時器")
        TabComputation.Text = GetLanStr("变量", "Computations", "變量")
        TabConfig.Text = GetLanStr("配置值", "Settings", "配置值")
        ' Computed from the stored ladder before the tiles are rebuilt.
        Dim used = UsedIndexes()
        For Each f In {FlpFlag, FlpTimer, FlpCycTimer, FlpComputation, FlpConfig}
            For Each c As Control In f.Controls.Cast(Of Control).ToList()
                c.Dispose()
            Next
        Next
        Dim flags = getPLC_Flag_Str()
        For i = 0 To flags.Length - 1
            ' A flag tile is marked used when the ladder names key (0, i); timers use (2, i) and
            ' cycle timers (3, i).
            FlpFlag.Controls.Add(New UFlag With {.id = flags(i), .used = used.Contains((0, i))})
        Next
        Dim timers = getPLC_Timer_Str()
        For i = 0 To timers.Length - 1
            FlpTimer.Controls.Add(New UTimer With {.title = timers(i), .used = used.Contains((2, i))})
        Next
        Dim cycs = getPLC_CycTimer_Str()
        For i = 0 To cycs.Length - 1
            FlpCycTimer.Controls.Add(New UCycTimer With {.title = cycs(i), .used = used.Contains((3, i))})
        Next
        If BigConfig.Computations IsNot Nothing Then
            For Each c In BigConfig.Computations
                FlpComputation.Controls.Add(New UVar With {.title = c.title, .value = CStr(c.value)})
            Next
        End If
        ' Groups with no configs are skipped.
        configList.Clear()
        If BigConfig.Configs IsNot Nothing Then
            For Each g In BigConfig.Configs
                If g.configs IsNot Nothing Then configList.AddRange(g.configs)
            Next
        End If
        For Each c In configList
            FlpConfig.Controls.Add(New UVar With {.title = c.title, .value = CStr(c.value)})
        Next
        ' The last live reading is laid over the freshly built tiles.
        ShowLive()
    End Sub

    ''' <summary>Flags, timers and cycle timers that the stored ladder names, as (action0, index).</summary>
    Private Shared Function UsedIndexes() As HashSet(Of (Integer, Integer))
        Dim used As New HashSet(Of (Integer, Integer))
        If BigConfig.PLC.PlcNode Is Nothing Then Return used
        For Each n In BigConfig.PLC.PlcNode
            ' Only nodes of nodeType 1 with logicType up to 8 and at least one parameter count.
            ' Action0 picks the kind and parameters(0) the index, so action0 2 with value 5 marks
            ' the timer tile at index 5.
            If n.nodeType = 1 AndAlso n.logicType <= 8 AndAlso n.parameters IsNot Nothing AndAlso n.parameters.Length > 0 AndAlso
               (n.action0 = 0 OrElse n.action0 = 2 OrElse n.action0 = 3) Then used.Add((n.action0, CInt(n.parameters(0).value)))
        Next
        Return used
    End Function

    ''' <summary>Copies the last live data onto the tiles; missing entries keep their values.</summary>
    Private Sub ShowLive()
        If LiveData.flag IsNot Nothing Then
            ' Tiles are matched to live entries by position, up to the shorter of the two lists;
            ' tiles beyond it keep their values.
            For i = 0 To Math.Min(LiveData.flag.Count, FlpFlag.Controls.Count) - 1
                CType(FlpFlag.Controls(i), UFlag).status = LiveData.flag(i).value
            Next
        End If
        If LiveData.timer IsNot Nothing Then
            For i = 0 To Math.Min(LiveData.timer.Count, FlpTimer.Controls.Count) - 1
                With CType(FlpTimer.Controls(i), UTimer)
                    .progress = LiveData.timer(i).progress
                    .target = LiveData.timer(i).target
                    .value = LiveData.timer(i).value
                End With
            Next
        End If
        If LiveData.cycTimer IsNot Nothing Then
            For i = 0 To Math.Min(LiveData.cycTimer.Count, FlpCycTimer.Controls.Count) - 1
                With CType(FlpCycTimer.Controls(i), UCycTimer)
                    .progress = LiveData.cycTimer(i).progress
                    .target = LiveData.cycTimer(i).target
                    .pulse = LiveData.cycTimer(i).pulse
                    .value = LiveData.cycTimer(i).value
                End With
            Next
        End If
        If LiveData.computation IsNot Nothing Then
            For i = 0 To Math.Min(LiveData.computation.Count, FlpComputation.Controls.Count) - 1
                CType(FlpComputation.Controls(i), UVar).value = LiveData.computation(i).value
            Next
        End If
        If LiveData.configuration IsNot Nothing Then
            For i = 0 To Math.Min(LiveData.configuration.Count, FlpConfig.Controls.Count) - 1
                CType(FlpConfig.Controls(i), UVar).value = LiveData.configuration(i).value
            Next
        End If
    End Sub

    ''' <summary>
    ''' The monitor only displays data and has nothing to save.
    ''' </summary>
    Sub WriteValue() Implements BaseFrm.WriteValue
    End Sub

    ''' <summary>A double-click on a tile opens Frm_PLC_Search on it.</summary>
    Private Sub FlpFlag_ControlAdded(sender As Object, e As ControlEventArgs) Handles FlpFlag.ControlAdded, FlpTimer.ControlAdded,
            FlpCycTimer.ControlAdded, FlpComputation.ControlAdded, FlpConfig.ControlAdded
        ' The tile and each of its direct children open the search; a double-click on a child
        ' reports the tile as the sender.
        AddHandler e.Control.DoubleClick, AddressOf Search
        For Each c As Control In e.Control.Controls
            AddHandler c.DoubleClick, Sub(s, a) Search(e.Control, a)
        Next
    End Sub

    Private Sub Search(sender As Object, e As EventArgs)
        Dim tile = CType(sender, Control)
        Dim panel = tile.Parent
        ' The index follows this list, not the tab order: flags 0, computations 1, settings 2,
        ' timers 3, cycle timers 4, so a timer tile gives 3.
        Frm_PLC_Search.tabType = Array.IndexOf({FlpFlag, FlpComputation, FlpConfig, FlpTimer, FlpCycTimer}, panel)
        ' The tile's position within its panel identifies the entry.
        Frm_PLC_Search.flagID = panel.Controls.IndexOf(tile)
        Frm_PLC_Search.ConfigSetList = configList
        Frm_PLC_Search.ShowDialog()
        Frm_PLC_Search.Close()
    End Sub
End Class
