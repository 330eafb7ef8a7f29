''' <summary>The device settings page (page 2): device cards, polling requests, bindings and .jdev files.</summary>
Public Class DevicePageTests
    Inherits PageTest

    ''' <summary>The device page, opened on a configuration holding computations and devices.</summary>
    Private Shared Function Devices(main As FrmMain, computations As _Computation(), Optional devs As _Device() = Nothing) As Frm_DeviceSet
        ' BigConfig is filled inside OpenPage's setup, so page 2 loads with these computations and
        ' devices.
        Return CType(OpenPage(main, 2, Sub()
                                           BigConfig.Computations = computations
                                           BigConfig.Devices = devs
                                       End Sub), Frm_DeviceSet)
    End Function

    Private Shared Function Cards(page As Frm_DeviceSet) As UC_Device()
        ' Cards in panel order. The tests index them in the order the devices were added or
        ' listed.
        Return page.UiFlowLayoutPanel1.FlowLayoutPanel.Controls.OfType(Of UC_Device)().ToArray()
    End Function

    ''' <summary>Answers Frm_AddRequest with a function code, register address and count.</summary>
    Private Shared Sub AnswerRequest(code As String, address As Integer, count As Integer)
        ' The combo's text is set rather than its index, so code is the function code as it
        ' appears, such as "3".
        OnDialog("Frm_AddRequest", Sub(f)
                                       Ctl(Of ComboBox)(f, "UiComboBox1").Text = code
                                       Ctl(Of Sunny.UI.UIIntegerUpDown)(f, "UiIntegerUpDown1").Value = address
                                       Ctl(Of Sunny.UI.UIIntegerUpDown)(f, "UiIntegerUpDown2").Value = count
                                       Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                   End Sub)
    End Sub

    ''' <summary>Opens a card's Message dialog, runs steps on it, and presses OK.</summary>
    Private Shared Sub Messages(card As UC_Device, steps As Action(Of Form))
        ' The handler is registered before the card's uiSymbolButton1 opens the dialog. steps run
        ' first, then OK is pressed.
        OnDialog("Frm_LoopRequest", Sub(f)
                                        steps(f)
                                        Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                    End Sub)
        ' The click returns only after the dialog has closed, and ClearDialogs runs then.
        Ctl(Of Button)(card, "uiSymbolButton1").PerformClick()
        ClearDialogs()
    End Sub

    <Fact>
    Public Sub TwoDevicesWithRequestsBindingAndParentComeBackAfterSaveAsNewOpen()
        Dim main = StartMain()
        Dim page = Devices(main, {Comp(1, "Voltage", -1), Comp(2, "Current", -1)})
        Run(Sub()
                ' Two clicks add two cards, which get ids 1 and 2.
                Ctl(Of Button)(page, "uiSymbolButton1").PerformClick()
                Ctl(Of Button)(page, "uiSymbolButton1").PerformClick()
                Dim meter = Cards(page)(0), inverter = Cards(page)(1)
                Assert.Equal({1, 2}, {meter.device.id, inverter.device.id})
                meter.UiTextBox1.Text = "Meter"
                inverter.UiTextBox1.Text = "Inverter"
                ' The inverter gets index 5, an IP, port 1502 and "1" in UiComboBox3. After
                ' reopening, Panel2 is visible and these values are back.
                inverter.UiComboBox1.SelectedIndex = 5
                inverter.UiipTextBox1.Text = "127.0.0.1"
                inverter.UiIntegerUpDown2.Value = 1502
                inverter.UiComboBox3.SelectedItem = "1"
                Messages(meter, Sub(f)
                                    ' The request answer is queued, then the dialog's
                                    ' uiSymbolButton1 adds the request to the meter.
                                    AnswerRequest("3", 100, 10)
                                    Ctl(Of Button)(f, "uiSymbolButton1").PerformClick()
                                End Sub)
                Messages(inverter, Sub(f)
                                       AnswerRequest("4", 7, 2)
                                       Ctl(Of Button)(f, "uiSymbolButton1").PerformClick()
                                   End Sub)
                OnDialog("Frm_VariableList", Sub(f)
                                                 ' The pick is queued before the meter card's
                                                 ' UiSymbolButton2 opens Frm_VariableList. After
                                                 ' reopening, the meter holds computation 2, and that
                                                 ' computation's deviceId is 1.
                                                 PickComputation(1)()
                                                 Ctl(Of Button)(f, "uiSymbolButton1").PerformClick()
                                                 f.Close()
                                             End Sub)
                Ctl(Of Button)(meter, "UiSymbolButton2").PerformClick()
                ' Switching the inverter off shows after reopening as Panel1 disabled, while the
                ' meter's switch stays on.
                inverter.UiSwitch1.Active = False
                ClearDialogs()
            End Sub)
        Assert.Empty(SaveAsNewOpen(main))
        Run(Sub()
                Dim meter = Cards(page)(0), inverter = Cards(page)(1)
                Assert.Equal({"Meter", "Inverter"}, {meter.UiTextBox1.Text, inverter.UiTextBox1.Text})
                Assert.Equal({5, 1502}, {inverter.UiComboBox1.SelectedIndex, inverter.UiIntegerUpDown2.Value})
                Assert.True(inverter.Panel2.Visible)
                Assert.Equal({True, False}, {meter.UiSwitch1.Active, inverter.Panel1.Enabled})
                Assert.Equal("1", inverter.UiComboBox3.Text)
                Dim r = meter.device.loopRequest.Single()
                ' The meter's single request takes id 1 with the function code, address and count
                ' entered.
                Assert.Equal({"1", "3", "100", "10"}, {CStr(r.id), r.functionCode, CStr(r.startOffset), CStr(r.numberOfRegisters)})
                Assert.Equal({"4", "7", "2"}, {inverter.device.loopRequest(0).functionCode, CStr(inverter.device.loopRequest(0).startOffset), CStr(inverter.device.loopRequest(0).numberOfRegisters)})
                Assert.Equal({2}, meter.device.computationIds)
                Assert.Equal(1, BigConfig.Computations(1).deviceId)
            End Sub)
    End Sub

    <Fact>
    Public Sub RequestsAreEditedDeletedAndStoredInIdOrder()
        Dim main = StartMain()
        ' Requests stored out of order: id 3, then id 1.
        Dim page = Devices(main, Nothing, {New _Device With {.id = 1, .title = "Meter", .devicetype = 1, .enable = True,
                                                             .loopRequest = {New _LoopRequest With {.id = 3, .functionCode = "3"}, New _LoopRequest With {.id = 1, .functionCode = "3"}}}})
        Run(Sub()
                Messages(Cards(page)(0), Sub(f)
                                             Dim grid = Ctl(Of DataGridView)(f, "UiDataGridView1")
                                             AnswerRequest("4", 50, 8)
                                             ' Rows follow the stored order, so row 1 is id 1.
                                             ' Column 7 edits it to function 4, address 50 and
                                             ' count 8.
                                             Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(7, 1))
                                             AnswerRequest("1", 0, 1)
                                             ' The added request gets id 4, one above the highest
                                             ' existing id 3.
                                             Ctl(Of Button)(f, "uiSymbolButton1").PerformClick()
                                             AnswerBox("OK")
                                             ' With OK queued, column 8 on row 0 deletes id 3.
                                             Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(8, 0))
                                         End Sub)
                Dim stored = Cards(page)(0).device.loopRequest
                ' Stored sorted by id: 1, then 4, with the edit kept on id 1.
                Assert.Equal({1, 4}, stored.Select(Function(r) r.id).ToArray())
                Assert.Equal({"4", "50", "8"}, {stored(0).functionCode, CStr(stored(0).startOffset), CStr(stored(0).numberOfRegisters)})
                Assert.Equal("1", stored(1).functionCode)
            End Sub)
    End Sub

    <Fact>
    Public Sub ParentDeviceIsNotDeletedAndDeleteAllUnbindsEverything()
        Dim main = StartMain()
        Dim page = Devices(main, {Comp(1, "Voltage", 1), Comp(2, "Current", 2)},
                           {New _Device With {.id = 1, .title = "Meter", .devicetype = 1, .enable = True, .computationIds = {1}},
                            New _Device With {.id = 2, .title = "Inverter", .devicetype = 1, .parentid = 1, .computationIds = {2}}})
        Dim seen As New List(Of String)
        Run(Sub()
                AnswerBox("OK", seen)
                ' Deleting the parent is refused with one message, and both cards stay.
                Ctl(Of Button)(Cards(page)(0), "UiSymbolButton3").PerformClick()
                ClearDialogs()
                Assert.Contains(GetLangString(enum_LangStr.有子设备不能删除), seen.Single())
                Assert.Equal(2, Cards(page).Length)
                AnswerBox("OK")
                ' Deleting the child with OK removes its card and unbinds computation 2, while
                ' computation 1 stays on the meter.
                Ctl(Of Button)(Cards(page)(1), "UiSymbolButton3").PerformClick()
                ClearDialogs()
                Assert.Equal({"Meter"}, Cards(page).Select(Function(c) c.device.title).ToArray())
                Assert.Equal({1, -1}, BigConfig.Computations.Select(Function(c) c.deviceId).ToArray())
                AnswerBox("OK")
                ' The page's UiSymbolButton2 removes every card after OK and sets each
                ' computation's deviceId to -1.
                Ctl(Of Button)(page, "UiSymbolButton2").PerformClick()
                ClearDialogs()
                Assert.Empty(Cards(page))
                Assert.Equal({-1, -1}, BigConfig.Computations.Select(Function(c) c.deviceId).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub BoundComputationIsRefusedAndUnbindingFreesIt()
        Dim main = StartMain()
        ' Voltage is bound to device 2, and Current and Power to device 1.
        Dim page = Devices(main, {Comp(1, "Voltage", 2), Comp(2, "Current", 1), Comp(3, "Power", 1)},
                           {New _Device With {.id = 1, .title = "Meter", .devicetype = 1, .enable = True, .computationIds = {2, 3}},
                            New _Device With {.id = 2, .title = "Inverter", .devicetype = 1, .enable = True, .computationIds = {1}}})
        Dim seen As New List(Of String)
        Run(Sub()
                OnDialog("Frm_VariableList", Sub(f)
                                                 Dim grid = Ctl(Of DataGridView)(f, "UiDataGridView1")
                                                 OnDialog("Frm_SelectVariable", Sub(s)
                                                                                    Dim g = Ctl(Of DataGridView)(s, "UiDataGridView1")
                                                                                    ' Row 0 of the selection grid is picked. The refusal
                                                                                    ' message asserted below shows the row holds a
                                                                                    ' computation already bound.
                                                                                    g.CurrentCell = g.Rows(0).Cells(1)
                                                                                    AnswerBox("OK", seen)
                                                                                    Ctl(Of Button)(s, "UiSymbolButton3").PerformClick()
                                                                                    s.Close()
                                                                                End Sub)
                                                 ' Frm_SelectVariable's handler is registered before
                                                 ' uiSymbolButton1 opens it from inside
                                                 ' Frm_VariableList.
                                                 Ctl(Of Button)(f, "uiSymbolButton1").PerformClick()
                                                 AssertCells(grid)
                                                 AnswerBox("OK")
                                                 ' With OK queued, column 11 on row 0 unbinds the
                                                 ' meter's first computation, 2. The meter keeps {3},
                                                 ' and computation 2's deviceId becomes -1.
                                                 Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(11, 0))
                                                 f.Close()
                                             End Sub)
                Ctl(Of Button)(Cards(page)(0), "UiSymbolButton2").PerformClick()
                ClearDialogs()
                Assert.Contains(GetLangString(enum_LangStr.不能选择已绑定的计算量), seen.Single())
                Assert.Equal({3}, Cards(page)(0).device.computationIds)
                Assert.Equal({2, -1, 1}, BigConfig.Computations.Select(Function(c) c.deviceId).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub ExportedDeviceIsImportedWithItsComputationsUnderNewIds()
        Dim main = StartMain()
        Dim file = TempFile(".jdev")
        Dim page = Devices(main, {Comp(1, "Voltage", 1), Comp(2, "Free", -1)},
                           {New _Device With {.id = 1, .title = "Meter", .devicetype = 3, .slaveId = 7, .enable = True, .computationIds = {1}}})
        ' The card's UiSymbolButton4 exports the device to the .jdev file, which holds the bound
        ' computation's title.
        Ui.Click(Cards(page)(0), "UiSymbolButton4", Sub() AnswerFile(file))
        Assert.Contains("""Voltage""", IO.File.ReadAllText(file))
        ' Importing the file through the page adds a second card after the original.
        Ui.Click(page, "UiSymbolButton3", Sub() AnswerFile(file))
        Run(Sub()
                Dim copy = Cards(page)(1)
                ' The copy keeps the title and slave id 7 but takes device id 2. Its computation
                ' comes in as id 3, after the existing 1 and 2, and is bound to device 2.
                Assert.Equal({"Meter", "2", "7"}, {copy.UiTextBox1.Text, CStr(copy.device.id), CStr(copy.UiIntegerUpDown1.Value)})
                Assert.Equal({3}, copy.device.computationIds)
                Assert.Equal({"Voltage", "3", "2"}, {BigConfig.Computations(2).title, CStr(BigConfig.Computations(2).id), CStr(BigConfig.Computations(2).deviceId)})
            End Sub)
    End Sub
End Class
