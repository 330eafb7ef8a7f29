Imports Newtonsoft.Json

''' <summary>The PLC editor (page 8) and the PLC monitor (page 11).</summary>
Public Class PlcTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub() StartMain().Aside.SelectPage(0))
    End Sub

    Private Shared Function N(nodeType As Integer, logic As Integer, a0 As Integer, a1 As Integer, ParamArray p() As Double) As _PlcNode
        Dim ps = Enumerable.Range(0, p.Length \ 2).Select(Function(i) New _PlcParameter With {.type = CInt(p(i * 2)), .value = p(i * 2 + 1)}).ToArray()
        Return New _PlcNode With {.nodeType = nodeType, .logicType = logic, .action0 = a0, .action1 = a1, .parameters = If(ps.Length = 0, Nothing, ps)}
    End Function

    ''' <summary>
    ''' Rung 1: (flag 1 OR NOT flag 2) AND timer 3, setting flag 6. Rung 2: computation 7 &gt; 50,
    ''' driving cycle timer 5. Then a variable row Z = x + y.
    ''' </summary>
    Private Shared Function Program() As List(Of _PlcNode)
        Dim l As New List(Of _PlcNode) From {
            N(1, 0, 0, 0, 0, 0), N(1, 5, 0, 0, 0, 1), N(1, 2, 2, 0, 0, 2), N(1, 8, 0, 0, 0, 5), N(1, 9, 0, 0),
            N(1, 0, 5, 3, 1, 7, 0, 50, 0, 0), N(1, 8, 3, 0, 0, 4), N(1, 9, 0, 0),
            N(2, 0, 0, 0, 0, 1, 0, 2, 0, 3), N(3, 0, 0, 0)}
        For i = 0 To l.Count - 1
            Dim x = l(i)
            x.id = i + 1
            l(i) = x
        Next
        Return l
    End Function

    <Fact>
    Public Sub LadderIsRebuiltFromBigConfigAndStoredBackUnchanged()
        Dim main = StartMain()
        Dim expected = JsonConvert.SerializeObject(Program())
        Run(Sub()
                InitConfig()
                BigConfig.Computations = {New _Computation With {.id = 7, .title = "Load", .label = New List(Of String) From {"负载", "Load"}}}
                BigConfig.PLC.PlcNode = Program()
                main.Aside.SelectPage(8)
            End Sub)
        Run(Sub()
                Dim page = CType(main.GetPage(8), Frm_PLC)
                Assert.Equal(3, page.FLPMain.Controls.Count)
                Assert.IsType(Of PLC_Variable)(page.FLPMain.Controls(2))
                Dim rung1 = PLC_Information.FindInfoClass(page.FLPMain.Controls(0))
                Assert.Equal(getPLC_Flag_Name(5), rung1.PLC_OUT_NodeList.Single().LblTop.Text)
                Assert.Equal(3, page.FLPMain.Controls(0).Controls.OfType(Of PLC_Condition_Node).Count(Function(c) c.NodeType = Enum_NodeType.Leaf AndAlso c.NodeDisplayType <> Enum_NodeDisplayType.Display_Line AndAlso c.NodeDisplayType <> Enum_NodeDisplayType.Display_LineLast))
                BigConfig.PLC.PlcNode = Nothing
                main.Aside.SelectPage(0)
            End Sub)
        Assert.Equal(expected, [Get](Function() JsonConvert.SerializeObject(BigConfig.PLC.PlcNode)))
    End Sub

    ''' <summary>Drops a fresh contact from the palette onto the program area, answering its editor.</summary>
    Private Shared Sub DropNewContact(page As Frm_PLC, answer As Action(Of Form))
        Run(Sub()
                OnDialog("Frm_PLC_Condition", answer)
                Dim node As New PLC_Condition_Node
                Dim data As New DataObject(node)
                page.FLPMain_DragDrop(page.FLPMain, New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy Or DragDropEffects.Move, DragDropEffects.Copy))
                ClearDialogs()
            End Sub)
    End Sub

    <Fact>
    Public Sub DroppedContactMakesARungAndCancelRemovesIt()
        Dim main = StartMain()
        Run(Sub()
                InitConfig()
                main.Aside.SelectPage(8)
            End Sub)
        Dim page = [Get](Function() CType(main.GetPage(8), Frm_PLC))
        DropNewContact(page, Sub(f) Ctl(Of Button)(f, "Btn_Cancel").PerformClick())
        Assert.Equal(0, [Get](Function() page.FLPMain.Controls.Count))
        DropNewContact(page, Sub(f)
                                 Ctl(Of ComboBox)(f, "CboType").SelectedIndex = Enum_NodeConditionType.Flag
                                 Ctl(Of ComboBox)(f, "CboIndex").SelectedIndex = 4
                                 Ctl(Of RadioButton)(f, "RbClose").Checked = True
                                 Ctl(Of Button)(f, "Btn_OK").PerformClick()
                             End Sub)
        Run(Sub()
                ' A coil dragged from the palette onto the rung's end piece.
                OnDialog("Frm_PLC_OUT", Sub(f)
                                            Ctl(Of ComboBox)(f, "CboType").SelectedIndex = Enum_OutBigType.Flag
                                            Ctl(Of ComboBox)(f, "CboAction").SelectedIndex = Enum_OutSmallType_Flag.复位
                                            Ctl(Of ComboBox)(f, "CboValue").SelectedIndex = 6
                                            Ctl(Of Button)(f, "Btn_OK").PerformClick()
                                        End Sub)
                Dim contact = page.FLPMain.Controls(0).Controls.OfType(Of PLC_Condition_Node).First(Function(c) c.NodeDisplayType = Enum_NodeDisplayType.Display_Last)
                Dim coil As New DragEventArgs(New DataObject(New PLC_OUT_Node), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
                For Each ev In {"OnDragEnter", "OnDragDrop"}
                    GetType(Control).GetMethod(ev, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(contact.PnlLast, {coil})
                Next
                ClearDialogs()
                Assert.Equal(1, page.FLPMain.Controls.Count)
                Assert.Single(page.FLPMain.Controls(0).Controls.OfType(Of PLC_User_Head))
                Assert.Equal(getPLC_Flag_Name(6), PLC_Information.FindInfoClass(page.FLPMain.Controls(0)).PLC_OUT_NodeList.Single().LblTop.Text)
                main.Aside.SelectPage(0)
                Dim coilNode = BigConfig.PLC.PlcNode.Single(Function(x) x.logicType = 8)
                Assert.Equal({0, 1, 6}, {coilNode.action0, coilNode.action1, CInt(coilNode.parameters(0).value)})
                Dim first = BigConfig.PLC.PlcNode(0)
                Assert.Equal(1, first.logicType)
                Assert.Equal(Enum_NodeConditionType.Flag, CType(first.action0, Enum_NodeConditionType))
                Assert.Equal(4, first.parameters(0).value)
            End Sub)
    End Sub

    <Fact>
    Public Sub MonitorShowsAndFollowsTheControllersLiveValues()
        Dim main = StartMain()
        Dim port = FreePort()
        Dim server As New Controller.ControllerServer(port)
        server.Start()
        Try
            Run(Sub()
                    RemoteIP = "127.0.0.1"
                    RemotePort = port
                    InitConfig()
                    BigConfig.Computations = {New _Computation With {.id = 1, .title = "A", .value = 1, .label = New List(Of String) From {"A", "A"}},
                                              New _Computation With {.id = 2, .title = "B", .value = 2, .label = New List(Of String) From {"B", "B"}}}
                End Sub)
            server.Config = Newtonsoft.Json.Linq.JObject.Parse("{""computations"":[{""value"":11.5},{""value"":22}]}")
            Run(Sub() main.Aside.SelectPage(11))
            Dim tile = Function(i As Integer) [Get](Function() CType(Ctl(Of FlowLayoutPanel)(main.GetPage(11), "FlpComputation").Controls(i), UVar).value)
            WaitFor(Function() tile(0) = "11.5" AndAlso tile(1) = "22", 8000)
            server.Config = Newtonsoft.Json.Linq.JObject.Parse("{""computations"":[{""value"":3},{""value"":4}]}")
            WaitFor(Function() tile(0) = "3" AndAlso tile(1) = "4", 8000)
            Dim shown As String = Nothing
            Run(Sub()
                    OnDialog("Frm_PLC_Search", Sub(f)
                                                   shown = Ctl(Of Label)(f, "lblValue").Text
                                                   f.Close()
                                               End Sub)
                    Dim t = Ctl(Of FlowLayoutPanel)(main.GetPage(11), "FlpComputation").Controls(1)
                    GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(t, {EventArgs.Empty})
                    ClearDialogs()
                End Sub)
            Assert.Equal("4", shown)
            Run(Sub() main.Aside.SelectPage(0))
            Assert.False(ReadLiveFlag)
        Finally
            server.Stop()
        End Try
    End Sub
End Class
