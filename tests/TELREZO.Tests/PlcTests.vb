Imports Newtonsoft.Json

''' <summary>The PLC editor (page 8) and the PLC monitor (page 11).</summary>
Public Class PlcTests
    Inherits PageTest

    ''' <summary>
    ''' Builds a _PlcNode from flat pairs in p, each pair a parameter type and then its value. For
    ''' example, N(1, 0, 5, 3, 1, 7, 0, 50, 0, 0) gives the parameters (1, 7), (0, 50) and (0, 0).
    ''' </summary>
    Private Shared Function N(nodeType As Integer, logic As Integer, a0 As Integer, a1 As Integer, ParamArray p() As Double) As _PlcNode
        ' Integer division by two means an odd last value in p is dropped rather than read past
        ' the end.
        Dim ps = Enumerable.Range(0, p.Length \ 2).Select(Function(i) New _PlcParameter With {.type = CInt(p(i * 2)), .value = p(i * 2 + 1)}).ToArray()
        ' With no pairs, parameters stays Nothing rather than an empty array. The JSON comparisons
        ' with Program() below therefore see null, which the page's own output must match.
        Return New _PlcNode With {.nodeType = nodeType, .logicType = logic, .action0 = a0, .action1 = a1, .parameters = If(ps.Length = 0, Nothing, ps)}
    End Function

    ''' <summary>
    ''' Rung 1: (flag 1 OR NOT flag 2) AND timer 3, setting flag 6. Rung 2: computation 7 &gt; 50,
    ''' driving cycle timer 5. Then a variable row Z = x + y.
    ''' </summary>
    Friend Shared Function Program() As List(Of _PlcNode)
        ' The first five nodes are rung 1 and the next three are rung 2, each ending in a
        ' logicType 9 node; then come the variable row (nodeType 2) and the final nodeType 3 node.
        ' Their Shape() is "0/0 5/0 2/2 8/0 9/0 0/5 8/3 9/0 0/0 0/0".
        Dim l As New List(Of _PlcNode) From {
            N(1, 0, 0, 0, 0, 0), N(1, 5, 0, 0, 0, 1), N(1, 2, 2, 0, 0, 2), N(1, 8, 0, 0, 0, 5), N(1, 9, 0, 0),
            N(1, 0, 5, 3, 1, 7, 0, 50, 0, 0), N(1, 8, 3, 0, 0, 4), N(1, 9, 0, 0),
            N(2, 0, 0, 0, 0, 1, 0, 2, 0, 3), N(3, 0, 0, 0)}
        ' Ids are numbered from 1 in list order, so the JSON comparisons depend on the page
        ' writing nodes in this same order.
        For i = 0 To l.Count - 1
            ' The node is read out, changed and written back, so the id sticks whether _PlcNode is
            ' a class or a structure.
            Dim x = l(i)
            x.id = i + 1
            l(i) = x
        Next
        ' Each call returns a new list, so one test's edits to the page never reach another test's
        ' expected value.
        Return l
    End Function

    ''' <summary>Drops a fresh contact from the palette (Copy only) onto target, answering its editor.</summary>
    Private Shared Sub DropContact(target As Control, answer As Action(Of Form))
        ' The handler is registered before Drop because the drop itself opens the editor.
        ' ClearDialogs then stops it from answering a later dialog.
        Run(Sub()
                OnDialog("Frm_PLC_Condition", answer)
                ' The Copy effect is what the palette drag carries, so the page treats the node as
                ' new and opens its editor.
                Drop(target, New PLC_Condition_Node, DragDropEffects.Copy)
                ClearDialogs()
            End Sub)
    End Sub

    ''' <summary>Answers Frm_PLC_Condition with a flag, timer or cycle-timer contact.</summary>
    Private Shared Function Contact(type As Enum_NodeConditionType, index As Integer, Optional closed As Boolean = False) As Action(Of Form)
        ' SelectedIndex is set from the enum, which relies on each enum value equalling its
        ' position in CboType.
        Return Sub(f)
                   Ctl(Of ComboBox)(f, "CboType").SelectedIndex = type
                   Ctl(Of ComboBox)(f, "CboIndex").SelectedIndex = index
                   ' closed picks RbClose, a normally closed contact; otherwise RbOpen.
                   Ctl(Of RadioButton)(f, If(closed, "RbClose", "RbOpen")).Checked = True
                   Ctl(Of Button)(f, "Btn_OK").PerformClick()
               End Sub
    End Function

    ''' <summary>Drops a coil from the palette on the end piece of a rung, answering Frm_PLC_OUT.</summary>
    Private Shared Sub DropCoil(rung As Control, type As Enum_OutBigType, action As Integer, value As Integer)
        ' Passing a negative action leaves CboAction untouched; the cycle-timer coil below uses
        ' -1.
        Run(Sub()
                OnDialog("Frm_PLC_OUT", Sub(f)
                                            Ctl(Of ComboBox)(f, "CboType").SelectedIndex = type
                                            If action >= 0 Then Ctl(Of ComboBox)(f, "CboAction").SelectedIndex = action
                                            Ctl(Of ComboBox)(f, "CboValue").SelectedIndex = value
                                            Ctl(Of Button)(f, "Btn_OK").PerformClick()
                                        End Sub)
                ' A coil is accepted on the PnlLast panel of the rung's Display_Last piece. First
                ' throws if the rung has no such piece.
                Dim last = rung.Controls.OfType(Of PLC_Condition_Node).First(Function(c) c.NodeDisplayType = Enum_NodeDisplayType.Display_Last)
                Drop(last.PnlLast, New PLC_OUT_Node, DragDropEffects.Copy)
                ClearDialogs()
            End Sub)
    End Sub

    ''' <summary>The contacts a rung shows, without its wire pieces.</summary>
    Private Shared Function Contacts(rung As Control) As PLC_Condition_Node()
        ' Keeps only leaf nodes that are not wire pieces, so the count equals the number of
        ' contacts the user placed.
        Return rung.Controls.OfType(Of PLC_Condition_Node).Where(Function(c) c.NodeType = Enum_NodeType.Leaf AndAlso c.NodeDisplayType <> Enum_NodeDisplayType.Display_Line AndAlso c.NodeDisplayType <> Enum_NodeDisplayType.Display_LineLast).ToArray()
    End Function

    ''' <summary>
    ''' Setup runs after the fresh configuration and before page 8 opens. Computation 7 is provided
    ''' because rung 2 compares it.
    ''' </summary>
    Private Shared Function PlcPage(main As FrmMain, Optional program As List(Of _PlcNode) = Nothing) As Frm_PLC
        Return CType(OpenPage(main, 8, Sub()
                                           BigConfig.Computations = {Comp(7, "Load")}
                                           BigConfig.PLC.PlcNode = program
                                       End Sub), Frm_PLC)
    End Function

    ''' <summary>
    ''' A cancelled editor leaves no rung, and an accepted one creates a rung with a head.
    ''' </summary>
    <Fact>
    Public Sub DroppedContactMakesARungAndCancelRemovesIt()
        Dim main = StartMain()
        Dim page = PlcPage(main)
        ' The palette's placeholder pictures can be seen: their middle is drawn, not transparent.
        Assert.All({page.PicNO, page.PicNC, page.PicOUT}, Sub(p) Assert.Equal(255, [Get](Function() CType(p.Image, Bitmap).GetPixel(p.Image.Width \ 2, p.Image.Height \ 2).A)))
        ' Cancelling the editor must not leave an empty rung behind.
        DropContact(page.FLPMain, Sub(f) Ctl(Of Button)(f, "Btn_Cancel").PerformClick())
        Assert.Equal(0, [Get](Function() page.FLPMain.Controls.Count))
        DropContact(page.FLPMain, Contact(Enum_NodeConditionType.Flag, 4, closed:=True))
        ' Index 6 of the coil's value list is the flag whose name the coil's top label should
        ' show.
        DropCoil([Get](Function() page.FLPMain.Controls(0)), Enum_OutBigType.Flag, Enum_OutSmallType_Flag.复位, 6)
        Run(Sub()
                Assert.Equal(1, page.FLPMain.Controls.Count)
                Assert.Single(page.FLPMain.Controls(0).Controls.OfType(Of PLC_User_Head))
                Assert.Equal(getPLC_Flag_Name(6), PLC_Information.FindInfoClass(page.FLPMain.Controls(0)).PLC_OUT_NodeList.Single().LblTop.Text)
                ' Leaving the page stores the ladder into BigConfig.PLC.PlcNode, which the asserts
                ' below read.
                main.Aside.SelectPage(0)
                ' logicType 8 marks the coil node, as in Program().
                Dim coilNode = BigConfig.PLC.PlcNode.Single(Function(x) x.logicType = 8)
                Assert.Equal({0, 1, 6}, {coilNode.action0, coilNode.action1, CInt(coilNode.parameters(0).value)})
                Dim first = BigConfig.PLC.PlcNode(0)
                Assert.Equal(1, first.logicType)
                Assert.Equal(Enum_NodeConditionType.Flag, CType(first.action0, Enum_NodeConditionType))
                Assert.Equal(4, first.parameters(0).value)
            End Sub)
    End Sub

    ''' <summary>
    ''' Builds Program() by hand, including the flag rename. It then checks the stored nodes, the
    ''' single-rung file, and a save, New and Open round trip.
    ''' </summary>
    <Fact>
    Public Sub LadderBuiltOnThePageWithARenamedFlagComesBackAfterSaveAsNewOpen()
        Dim main = StartMain()
        ' Receives only the first rung, which is saved through its head.
        Dim file = TempFile(".plc")
        Dim page = PlcPage(main)
        ' Rung 1: flag 1, a timer 3 contact in series on its right wire, NOT flag 2 in parallel on its picture; coil sets flag 6.
        DropContact(page.FLPMain, Contact(Enum_NodeConditionType.Flag, 0))
        ' The rung's only contact so far is flag 1, whose parts are the drop targets below.
        Dim first = [Get](Function() Contacts(page.FLPMain.Controls(0)).Single())
        ' Dropping on PnlRight puts the timer in series after flag 1.
        DropContact(first.PnlRight, Contact(Enum_NodeConditionType.Timer, 2))
        ' Dropping on Pic1 puts NOT flag 2 in parallel with flag 1.
        DropContact(first.Pic1, Contact(Enum_NodeConditionType.Flag, 1, closed:=True))
        ' Value index 5 is zero-based, flag 6 in the summary's numbering, matching PlcFlag(5) at
        ' the end.
        DropCoil([Get](Function() page.FLPMain.Controls(0)), Enum_OutBigType.Flag, Enum_OutSmallType_Flag.置位, 5)
        ' Rung 2: computation 7 > 50, driving cycle timer 5.
        DropContact(page.FLPMain, Sub(f)
                                      ' Operator index 3 is taken as the summary's "greater than".
                                      Ctl(Of ComboBox)(f, "CboType").SelectedIndex = Enum_NodeConditionType.Computation
                                      Ctl(Of UC_VarConstConfigSel)(f, "UcSubject").VarbValue = 7
                                      Ctl(Of ComboBox)(f, "CboOperator").SelectedIndex = 3
                                      Ctl(Of UC_VarSelect)(f, "Var1").VarbValue = 50
                                      Ctl(Of Button)(f, "Btn_OK").PerformClick()
                                  End Sub)
        ' -1 skips the action list; index 4 is cycle timer 5.
        DropCoil([Get](Function() page.FLPMain.Controls(1)), Enum_OutBigType.CycleTimer, -1, 4)
        Run(Sub()
                ' A variable row: the second variable = 2 + 3.
                Ctl(Of Button)(page, "BtnVariable").PerformClick()
                ' BtnVariable has added the row as the third control, and its Button1 opens
                ' Frm_Variable, so this handler is registered first.
                OnDialog("Frm_Variable", Sub(f)
                                             Dim z = Ctl(Of UC_VarConstConfigSel)(f, "UC_VarConstConfigSel1")
                                             z.VarbType = 0
                                             z.VarbValue = 1
                                             Ctl(Of UC_VarSelect)(f, "UC_VarSelect1").VarbType = 0
                                             Ctl(Of UC_VarSelect)(f, "UC_VarSelect1").VarbValue = 2
                                             Ctl(Of UC_VarSelect)(f, "UC_VarSelect2").VarbType = 0
                                             Ctl(Of UC_VarSelect)(f, "UC_VarSelect2").VarbValue = 3
                                             ' Index 0 is taken as the summary's addition.
                                             Ctl(Of ComboBox)(f, "ComboBox1").SelectedIndex = 0
                                             Ctl(Of Button)(f, "Btn_OK").PerformClick()
                                         End Sub)
                Ctl(Of Button)(page.FLPMain.Controls(2), "Button1").PerformClick()
                ' Flag 6 renamed.
                Ctl(Of ComboBox)(page, "CboRename").SelectedIndex = 5
                OnDialog("Frm_PLC_Rename", Sub(f)
                                               Ctl(Of TextBox)(f, "txt_Name").Text = "Pump"
                                               Ctl(Of Button)(f, "Btn_OK").PerformClick()
                                           End Sub)
                Ctl(Of Button)(page, "BtnRename").PerformClick()
                ' The first rung saved from its head.
                AnswerFile(file)
                Raise(page.FLPMain.Controls(0).Controls.OfType(Of PLC_User_Head).Single().Pic2, "OnClick")
                ClearDialogs()
                ' WriteValue stores the page into BigConfig without leaving it, so the whole
                ' ladder, ids included, can be compared as JSON.
                page.WriteValue()
                Assert.Equal(JsonConvert.SerializeObject(Program()), JsonConvert.SerializeObject(BigConfig.PLC.PlcNode))
            End Sub)
        ' The head saved only its own rung, so the file's first five logicTypes must equal rung
        ' 1's in Program().
        Assert.Equal(JsonConvert.SerializeObject(Program().Take(5).Select(Function(x) x.logicType)),
                     JsonConvert.SerializeObject(Linq.JObject.Parse(IO.File.ReadAllText(file))("PlcNode").Select(Function(x) CInt(x("logicType"))).Take(5)))
        ' An empty list means Open showed no messages.
        Assert.Empty(SaveAsNewOpen(main))
        Run(Sub()
                ' Reopening page 8 rebuilds it from the loaded configuration.
                main.Aside.SelectPage(8)
                Dim again = CType(main.GetPage(8), Frm_PLC)
                ' Three controls: two rungs and the variable row.
                Assert.Equal(3, again.FLPMain.Controls.Count)
                Assert.Equal("Pump", PLC_Information.FindInfoClass(again.FLPMain.Controls(0)).PLC_OUT_NodeList.Single().LblTop.Text)
                Assert.Equal("Pump", BigConfig.PLC.PlcFlag(5).title)
                again.WriteValue()
                Assert.Equal(JsonConvert.SerializeObject(Program()), JsonConvert.SerializeObject(BigConfig.PLC.PlcNode))
            End Sub)
    End Sub

    ''' <summary>The stored ladder's nodes as "logicType/action0", for comparing shapes.</summary>
    Private Shared Function Shape() As String
        ' For Program() this gives "0/0 5/0 2/2 8/0 9/0 0/5 8/3 9/0 0/0 0/0".
        Return String.Join(" ", BigConfig.PLC.PlcNode.Select(Function(x) x.logicType & "/" & x.action0))
    End Function

    <Fact>
    Public Sub ContactMovedByDragAndSelectedPartsDeletedWithTheDeleteKeyAndTheHead()
        Dim main = StartMain()
        Dim page = PlcPage(main, Program())
        Run(Sub()
                Dim rung = page.FLPMain.Controls(0)
                Dim c = Contacts(rung)
                ' The only normally closed contact in rung 1 is NOT flag 2.
                Dim notFlag2 = c.Single(Function(x) x.NodePolarity = Enum_NodePolarity.NormallyClosed)
                Dim timer = c.Single(Function(x) x.NodeConditionType = Enum_NodeConditionType.Timer)
                ' NOT flag 2 dragged from its parallel branch onto the timer's right wire: now in series.
                Assert.Equal(DragDropEffects.Move, Drop(timer.PnlRight, notFlag2, DragDropEffects.Move))
                page.WriteValue()
                ' The 5/0 node is gone and a 3/0 node follows the timer, so rung 1 now reads "0/0
                ' 2/2 3/0 8/0 9/0".
                Assert.Equal("0/0 2/2 3/0 8/0 9/0", String.Join(" ", Shape().Split(" "c).Take(5)))
                ' The timer contact and then the coil selected and deleted with the Delete key.
                Raise(Contacts(rung).Single(Function(x) x.NodeConditionType = Enum_NodeConditionType.Timer).Pic2, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                Raise(main, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                Raise(PLC_Information.FindInfoClass(rung).PLC_OUT_NodeList.Single().Pic1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                Raise(main, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                page.WriteValue()
                ' With the timer and the coil gone, rung 1 is left as "0/0 3/0 9/0".
                Assert.Equal("0/0 3/0 9/0", String.Join(" ", Shape().Split(" "c).Take(3)))
                ' The second rung removed with its head's delete.
                AnswerBox("OK")
                Raise(page.FLPMain.Controls(1).Controls.OfType(Of PLC_User_Head).Single().Pic1, "OnClick")
                ClearDialogs()
                ' Rung 1 and the variable row are left.
                Assert.Equal(2, page.FLPMain.Controls.Count)
                page.WriteValue()
                ' Rung 2's three nodes are gone, and the variable row and the final node follow
                ' rung 1.
                Assert.Equal("0/0 3/0 9/0 0/0 0/0", Shape())
            End Sub)
    End Sub

    <Fact>
    Public Sub ContactDraggedWithCtrlHeldIsCopied()
        Dim main = StartMain()
        Dim page = PlcPage(main, Program())
        Run(Sub()
                Dim rung = page.FLPMain.Controls(0)
                Dim c = Contacts(rung)
                Dim flag1 = c.Single(Function(x) x.NodeConditionType = Enum_NodeConditionType.Flag AndAlso x.NodePolarity = Enum_NodePolarity.NormallyOpen)
                Dim timer = c.Single(Function(x) x.NodeConditionType = Enum_NodeConditionType.Timer)
                ' Ctrl held: the drag carries a clone of flag 1 as Copy, and the drop opens no editor.
                Raise(main, "OnKeyDown", New KeyEventArgs(Keys.ControlKey Or Keys.Control))
                Dim copy As New PLC_Condition_Node
                ' CopyNodeTo fills a new node, standing for what a Ctrl drag carries.
                flag1.CopyNodeTo(copy)
                Dim editor = False
                OnDialog("Frm_PLC_Condition", Sub(f)
                                                  editor = True
                                                  f.Close()
                                              End Sub)
                ' A copy dropped while Ctrl is held is inserted without opening the editor; the
                ' handler only records a visit.
                Assert.Equal(DragDropEffects.Copy, Drop(timer.PnlRight, copy, DragDropEffects.Copy))
                ClearDialogs()
                Assert.False(editor)
                ' Releasing the key ends copy mode, so later drags move again.
                Raise(main, "OnKeyUp", New KeyEventArgs(Keys.None))
                ' Flag 1, NOT flag 2, the timer and the copy.
                Assert.Equal(4, Contacts(rung).Length)
                page.WriteValue()
            End Sub)
        ' The shape is kept so the round trip below can be compared with it exactly.
        Dim stored = Shape()
        ' The copy's "2/0" follows the timer's "2/2".
        Assert.Equal("0/0 5/0 2/2 2/0 8/0 9/0", String.Join(" ", stored.Split(" "c).Take(6)))
        Assert.Empty(SaveAsNewOpen(main))
        Run(Sub()
                main.Aside.SelectPage(8)
                CType(main.GetPage(8), Frm_PLC).WriteValue()
            End Sub)
        Assert.Equal(stored, Shape())
    End Sub

    <Fact>
    Public Sub RungDraggedByItsHeadsMoveHandleGoesWhereItIsDropped()
        Dim main = StartMain()
        Dim page = PlcPage(main, Program())
        Run(Sub()
                Dim rung = page.FLPMain.Controls(1)
                ' Pressed on the second rung's handle and released with the pointer at the top of the program.
                Cursor.Position = page.FLPMain.PointToScreen(New Point(10, 2))
                ' The same arguments serve all three events; only the cursor position decides
                ' where the rung lands.
                Dim press As New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0)
                For Each ev In {"OnMouseDown", "OnMouseMove", "OnMouseUp"}
                    Raise(rung.Controls.OfType(Of PLC_User_Head).Single().PicMove, ev, press)
                Next
                ' Rung 2 is now first.
                Assert.Equal(0, page.FLPMain.Controls.IndexOf(rung))
                page.WriteValue()
                ' Rung 2's nodes now lead the stored ladder.
                Assert.Equal("0/5 8/3 9/0 0/0", String.Join(" ", Shape().Split(" "c).Take(4)))
            End Sub)
    End Sub

    <Fact>
    Public Sub OutputEditedToModbusKeepsItsParametersAndAContactToATimeWindow()
        Dim main = StartMain()
        Dim page = PlcPage(main, Program())
        Run(Sub()
                Dim rung = page.FLPMain.Controls(1)
                ' Answers the coil editor opened by the double click below, switching the coil to
                ' Modbus.
                OnDialog("Frm_PLC_OUT", Sub(f)
                                            Ctl(Of ComboBox)(f, "CboType").SelectedIndex = Enum_OutBigType.Modbus
                                            Ctl(Of ComboBox)(f, "CboAction").SelectedIndex = 1
                                            Ctl(Of UC_VarSelect)(f, "Var1").VarbValue = 10
                                            Ctl(Of UC_VarSelect)(f, "Var2").VarbValue = 20
                                            ' Btn_Data opens Frm_OUT_EditData, so its handler is
                                            ' registered before the click. uiSymbolButton1 adds
                                            ' one more value row, which is why Single finds
                                            ' exactly one UC_VarSelect.
                                            OnDialog("Frm_OUT_EditData", Sub(d)
                                                                             Ctl(Of Button)(d, "uiSymbolButton1").PerformClick()
                                                                             Dim more = AllControls(d).OfType(Of UC_VarSelect).Single()
                                                                             more.VarbType = 0
                                                                             more.VarbValue = 30
                                                                             Ctl(Of Button)(d, "UiSymbolButton3").PerformClick()
                                                                         End Sub)
                                            Ctl(Of Button)(f, "Btn_Data").PerformClick()
                                            Ctl(Of Button)(f, "Btn_OK").PerformClick()
                                        End Sub)
                ' Double-clicking the coil's Pic1 opens Frm_PLC_OUT.
                Raise(PLC_Information.FindInfoClass(rung).PLC_OUT_NodeList.Single().Pic1, "OnDoubleClick")
                ' Rung 2's single contact is turned into a time window using four values.
                OnDialog("Frm_PLC_Condition", Sub(f)
                                                  Ctl(Of ComboBox)(f, "CboType").SelectedIndex = Enum_NodeConditionType.Time
                                                  For Each v In {"Var1:8", "Var2:0", "Var3:17", "Var4:30"}
                                                      Ctl(Of UC_VarSelect)(f, v.Split(":"c)(0)).VarbValue = CDbl(v.Split(":"c)(1))
                                                  Next
                                                  Ctl(Of Button)(f, "Btn_OK").PerformClick()
                                              End Sub)
                Raise(Contacts(rung).Single().Pic1, "OnDoubleClick")
                ClearDialogs()
                page.WriteValue()
                ' Index 6 is rung 2's coil: nodes 0 to 4 are rung 1 and node 5 is its contact.
                Dim coil = BigConfig.PLC.PlcNode(6)
                Assert.Equal({5, 1}, {coil.action0, coil.action1})
                ' Var1, Var2 and then the added value, in that order.
                Assert.Equal({10.0, 20.0, 30.0}, coil.parameters.Select(Function(p) p.value).ToArray())
                Dim window = BigConfig.PLC.PlcNode(5)
                Assert.Equal(Enum_NodeConditionType.Time, CType(window.action0, Enum_NodeConditionType))
                Assert.Equal({8.0, 0.0, 17.0, 30.0}, window.parameters.Select(Function(p) p.value).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub MonitorShowsAndFollowsTheControllersLiveValues()
        ' Runs against a local ControllerServer on a free port, checking live values, flag
        ' borders, the offline tip and recovery.
        Dim main = StartMain()
        Dim port = FreePort()
        Dim server As New Controller.ControllerServer(port)
        server.Start()
        Try
            Run(Sub()
                    ' The address is set before InitConfig; the computations below are the values
                    ' shown when there is no reading.
                    RemoteIP = "127.0.0.1"
                    RemotePort = port
                    InitConfig()
                    BigConfig.Computations = {New _Computation With {.id = 1, .title = "A", .value = 1, .label = New List(Of String) From {"A", "A"}},
                                              New _Computation With {.id = 2, .title = "B", .value = 2, .label = New List(Of String) From {"B", "B"}}}
                    BigConfig.PLC.PlcNode = Program()
                End Sub)
            ' The server answers with these computation values, in computation order.
            server.Config = Newtonsoft.Json.Linq.JObject.Parse("{""computations"":[{""value"":11.5},{""value"":22}]}")
            Run(Sub() main.Aside.SelectPage(11))
            ' Reads the text of tile i on the monitor's computation panel.
            Dim tile = Function(i As Integer) [Get](Function() CType(Ctl(Of FlowLayoutPanel)(main.GetPage(11), "FlpComputation").Controls(i), UVar).value)
            WaitFor(Function() tile(0) = "11.5" AndAlso tile(1) = "22", 8000)
            ' The flags the ladder uses have a green border, the others the designer's.
            Dim border = Function(i As Integer) [Get](Function()
                                                           Dim p = Ctl(Of Sunny.UI.UIPanel)(Ctl(Of FlowLayoutPanel)(main.GetPage(11), "FlpFlag").Controls(i), "uiPanel1")
                                                           Return Ui.Shown(p).GetPixel(0, p.Height \ 2).ToArgb()
                                                       End Function)
            ' Index 0 is flag 1, which the ladder uses. Index 2 is flag 3, which it does not use.
            Assert.Equal({Color.FromArgb(43, 211, 43).ToArgb(), Color.FromArgb(158, 235, 255).ToArgb()}, {border(0), border(2)})
            ' Changed values must show without reopening the page.
            server.Config = Newtonsoft.Json.Linq.JObject.Parse("{""computations"":[{""value"":3},{""value"":4}]}")
            WaitFor(Function() tile(0) = "3" AndAlso tile(1) = "4", 8000)
            Dim shown As String = Nothing
            Run(Sub()
                    OnDialog("Frm_PLC_Search", Sub(f)
                                                   shown = Ctl(Of Label)(f, "lblValue").Text
                                                   f.Close()
                                               End Sub)
                    Dim t = Ctl(Of FlowLayoutPanel)(main.GetPage(11), "FlpComputation").Controls(1)
                    ' Double-clicking the second tile opens Frm_PLC_Search, whose value label is
                    ' captured before closing.
                    Raise(t, "OnDoubleClick")
                    ClearDialogs()
                End Sub)
            Assert.Equal("4", shown)
            ' The controller stops answering: the last reading goes, and the page says so once.
            Dim offlineTips = Function() Application.OpenForms.OfType(Of Sunny.UI.TipWindow).Count(Function(t) t.Controls(0).Text = GetLangString(enum_LangStr.未连接))
            ' The count must start at zero so the single tip below comes from this stop.
            WaitFor(Function() offlineTips() = 0)
            server.Stop()
            ' With no reading, the tiles fall back to the configured values 1 and 2.
            WaitFor(Function() tile(0) = "1" AndAlso tile(1) = "2" AndAlso offlineTips() = 1, 8000)
            ' Each failed poll comes a second apart and a tip stays three seconds: a second one would show beside it.
            Pump(1500)
            Assert.Equal(1, [Get](offlineTips))
            ' A new server on the same port is given its values before it starts, so the first
            ' reading is already 5 and 6.
            server = New Controller.ControllerServer(port) With {.Config = Newtonsoft.Json.Linq.JObject.Parse("{""computations"":[{""value"":5},{""value"":6}]}")}
            server.Start()
            WaitFor(Function() tile(0) = "5" AndAlso tile(1) = "6", 8000)
            Run(Sub() main.Aside.SelectPage(0))
            ' Leaving the monitor stops the live reading.
            Assert.False(ReadLiveFlag)
        Finally
            ' server refers to the second server here.
            server.Stop()
        End Try
    End Sub
End Class
