''' <summary>The custom settings page (page 7): CSV export and import of the setting items.</summary>
Public Class SettingsPageTests
    Inherits PageTest

    ''' <summary>
    ''' Exports to CSV, clears the configuration and imports again, checking the group name, a title
    ''' with a comma, value and unit.
    ''' </summary>
    <Fact>
    Public Sub RenamedGroupComesBackUnderItsNewNameAfterCsvRoundTrip()
        Dim main = StartMain()
        ' Written by the export and read by the import.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".CSV")
        Run(Sub()
                InitConfig()
                ' The second title holds a comma, and it has no labels.
                BigConfig.Configs = {New _Config With {.title = "Old", .configs = {
                    New _Computation With {.id = 1, .title = "Speed", .groupName = "Old", .value = 3, .outAddress = 10, .outRatio = 1,
                                           .label = New List(Of String) From {"速度", "Speed"}},
                    New _Computation With {.id = 2, .title = "Speed, max", .unit = "m/s", .groupName = "Old", .value = 9, .outAddress = 11, .outRatio = 1}}}}
                main.Aside.SelectPage(7)
                Dim group = AllControls(main.GetPage(7)).OfType(Of UC_ConfigGroup).Single()
                ' The surrounding spaces are expected to be trimmed, giving "New" after the round
                ' trip.
                group.UiTextBox1.Text = " New "
            End Sub)
        Dim page = [Get](Function() main.GetPage(7))
        ' UiSymbolButton4 exports; its save dialog is answered with the file.
        Ui.Click(page, "UiSymbolButton4", Sub() AnswerFile(file))
        Assert.Contains(",Speed,3,", IO.File.ReadAllText(file))
        ' Emptying the configuration means everything asserted afterwards came from the CSV.
        Run(Sub() BigConfig.Configs = Nothing)
        Ui.Click(page, "UiSymbolButton3", Sub() AnswerFile(file))
        Run(Sub()
                Assert.Equal("New", BigConfig.Configs.Single().title)
                ' The comma in "Speed, max" must not split the field on import.
                Assert.Equal({"Speed", "Speed, max"}, BigConfig.Configs(0).configs.Select(Function(c) c.title).ToArray())
                Assert.Equal({9.0, "m/s"}, {BigConfig.Configs(0).configs(1).value, BigConfig.Configs(0).configs(1).unit})
                Assert.Equal("New", AllControls(page).OfType(Of UC_ConfigGroup).Single().UiTextBox1.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Groups in the order the page holds them.
    ''' </summary>
    Private Shared Function Groups(page As Frm_Configs) As UC_ConfigGroup()
        Return page.GetUC_ConfigGroups()
    End Function

    ''' <summary>Answers Frm_AddConfigItem with a name, value and output address, then more, then OK.</summary>
    Private Shared Sub AnswerItem(name As String, value As String, outAddress As Integer, Optional more As Action(Of Form) = Nothing, Optional seen As List(Of String) = Nothing)
        ' Registered before the group's add or an item's edit button is clicked.
        OnDialog("Frm_AddConfigItem", Sub(f)
                                          Ctl(Of TextBox)(f, "UiTextBox1").Text = name
                                          Ctl(Of TextBox)(f, "UiTextBox2").Text = value
                                          Ctl(Of Sunny.UI.UIIntegerUpDown)(f, "UiIntegerUpDown4").Value = outAddress
                                          ' Runs before OK, for example to set a unit or to open
                                          ' the string-list editor.
                                          more?.Invoke(f)
                                          ' With seen given, a message box is expected on OK; it
                                          ' is answered and recorded. The item form is then
                                          ' closed.
                                          If seen IsNot Nothing Then AnswerBox("OK", seen)
                                          Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                          If seen IsNot Nothing Then f.Close()
                                      End Sub)
    End Sub

    ''' <summary>
    ''' Builds two groups with items and a string list by hand, then checks them after save, New and
    ''' Open.
    ''' </summary>
    <Fact>
    Public Sub GroupsWithItemsAndAStringListComeBackAfterSaveAsNewOpen()
        Dim main = StartMain()
        Dim page = CType(OpenPage(main, 7), Frm_Configs)
        Run(Sub()
                ' Each click adds one group.
                Ctl(Of Button)(page, "uiSymbolButton1").PerformClick()
                Ctl(Of Button)(page, "uiSymbolButton1").PerformClick()
                Dim limits = Groups(page)(0), modes = Groups(page)(1)
                limits.UiTextBox1.Text = "Limits"
                modes.UiTextBox1.Text = "Modes"
                AnswerItem("MaxPower", "50", 100, Sub(f) Ctl(Of ComboBox)(f, "UiComboBox2").Text = "kW")
                Ctl(Of Button)(limits, "uiSymbolButton1").PerformClick()
                ' AnswerStringList is registered before UiSymbolButton1 opens the string-list
                ' editor.
                AnswerItem("Mode", "0", 101, Sub(f)
                                                 AnswerStringList({"自动", "手动"}, {"Auto", "Manual"})
                                                 Ctl(Of Button)(f, "UiSymbolButton1").PerformClick()
                                             End Sub)
                Ctl(Of Button)(modes, "uiSymbolButton1").PerformClick()
                ' The first item edited, then one more added after the edit.
                AnswerItem("MaxPower", "60", 100)
                Ctl(Of Button)(limits.FlowLayoutPanel1.Controls(0), "uiSymbolButton1").PerformClick()
                AnswerItem("MinPower", "5", 102)
                Ctl(Of Button)(limits, "uiSymbolButton1").PerformClick()
                ' Drops any handler left unused.
                ClearDialogs()
            End Sub)
        Assert.Empty(SaveAsNewOpen(main))
        Run(Sub()
                Assert.Equal({"Limits", "Modes"}, Groups(page).Select(Function(g) g.UiTextBox1.Text).ToArray())
                Dim items = BigConfig.Configs(0).configs
                ' MinPower has no unit, so that field is empty between the colons.
                Assert.Equal({"MaxPower:60:kW:100", "MinPower:5::102"}, items.Select(Function(c) c.title & ":" & c.value & ":" & c.unit & ":" & c.outAddress).ToArray())
                Dim mode = BigConfig.Configs(1).configs.Single()
                Assert.Equal({"自动/Auto", "手动/Manual"}, mode.options.Select(Function(o) o.label(0) & "/" & o.label(1)).ToArray())
                Assert.Equal("Modes", mode.groupName)
                Dim item = CType(Groups(page)(0).FlowLayoutPanel1.Controls(0), UC_ConfigItem)
                ' The value label joins the value and the unit with a space.
                Assert.Equal("60 kW", item.UiLabel2.Text)
                ' The value column and the item's Edit caption are drawn on screen.
                Assert.True(Ink(item.UiLabel2) > 0 AndAlso Ink(Ctl(Of Button)(item, "uiSymbolButton1")) > 0)
            End Sub)
    End Sub

    ''' <summary>
    ''' Neither a reused name nor a reused output address may be added to another group.
    ''' </summary>
    <Fact>
    Public Sub NameOrOutputAddressUsedInAnotherGroupIsRefused()
        Dim main = StartMain()
        Dim speed = Comp(1, "Speed")
        speed.outAddress = 10
        ' Group A holds Speed at output address 10; group B starts empty.
        Dim page = CType(OpenPage(main, 7, Sub() BigConfig.Configs = {New _Config With {.title = "A", .configs = {speed}}, New _Config With {.title = "B"}}), Frm_Configs)
        Dim seen As New List(Of String)
        Run(Sub()
                Dim b = Groups(page)(1)
                ' Same name as in group A, different address.
                AnswerItem("Speed", "1", 20, seen:=seen)
                Ctl(Of Button)(b, "uiSymbolButton1").PerformClick()
                ' New name, but A's output address 10.
                AnswerItem("Torque", "1", 10, seen:=seen)
                Ctl(Of Button)(b, "uiSymbolButton1").PerformClick()
                ClearDialogs()
                ' Both items were refused, so group B is still empty.
                Assert.Equal(0, b.FlowLayoutPanel1.Controls.Count)
            End Sub)
        ' One message per refusal, in the order tried.
        Assert.Equal(2, seen.Count)
        Assert.Contains(GetLangString(enum_LangStr.名称已使用), seen(0))
        Assert.Contains(GetLangString(enum_LangStr.输出地址不能重复), seen(1))
    End Sub
End Class

''' <summary>The port settings page (page 1) and the About page (page 10).</summary>
Public Class PortAndAboutTests
    Inherits PageTest

    ''' <summary>
    ''' Each combo and text box feeds a different port. Leaving the page writes all of them.
    ''' </summary>
    <Fact>
    Public Sub LeavingThePortPageStoresAllSixPortsAndTheMaskAndGateway()
        Dim main = StartMain()
        Run(Sub()
                InitConfig()
                main.Aside.SelectPage(1)
                Dim page = main.GetPage(1)
                ' The stored baudRate is the selected index, 5 here.
                Ctl(Of ComboBox)(page, "UiComboBox6").SelectedIndex = 5
                Ctl(Of ComboBox)(page, "UiComboBox15").SelectedIndex = 2
                Ctl(Of TextBox)(page, "UiipTextBox2").Text = "255.255.0.0"
                Ctl(Of TextBox)(page, "UiipTextBox3").Text = "127.0.0.254"
                ' Leaving the page stores its values.
                main.Aside.SelectPage(0)
                Assert.Equal(6, BigConfig.Ports.Length)
                Assert.Equal(5, BigConfig.Ports(1).baudRate)
                Assert.Equal(2, BigConfig.Ports(4).baudRate)
                Assert.Equal("255.255.0.0", BigConfig.Ports(5).mask)
                ' The gateway goes to My.Settings, not to BigConfig.
                Assert.Equal("127.0.0.254", TELREZO.My.Settings.Gateway)
            End Sub)
    End Sub

    <Fact>
    Public Sub LeavingTheSystemPageWithAnEmptyPasswordStillStoresItsSwitchesBacklightAndTimeZone()
        Dim main = StartMain()
        Dim seen As New List(Of String)
        ' Page 9 is the system page.
        Dim page = OpenPage(main, 9)
        Run(Sub()
                ' Captures the message shown when storing fails on the empty password.
                AnswerBox("OK", seen)
                Ctl(Of TextBox)(page, "UiTextBox1").Text = ""
                Ctl(Of CheckBox)(page, "UiSwitch1").Checked = False
                Ctl(Of TrackBar)(page, "UiTrackBar1").Value = 70
                Ctl(Of ComboBox)(page, "UiComboBox2").SelectedIndex = 3
                main.Aside.SelectPage(0)
                Assert.Equal({False, True}, {BigConfig.System.speakerEnable, BigConfig.System.proximitySensorEnable})
                Assert.Equal(70, BigConfig.System.manualBacklightValue)
                ' Index 3 of the combo maps to Mod_ParaSet.TimeZone(3).
                Assert.Equal(Mod_ParaSet.TimeZone(3), BigConfig.System.timeZoneId)
                ' The empty password is not stored, so the earlier value stays.
                Assert.Equal(318, BigConfig.System.password)
            End Sub)
        ' Exactly one message, the WriteValue error.
        Assert.Contains("WriteValue Error", seen.Single())
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionsOfAnOpenedFile()
        Dim main = StartMain()
        ' The About values are set on a new configuration, then carried through save, New and
        ' Open.
        OpenPage(main, 0, Sub() BigConfig.About = New _About With {.model = "EMS-15", .softwareVersion = "1.2", .hardwareVersion = "3.4", .PD = "2024-05"})
        Assert.Empty(SaveAsNewOpen(main))
        Run(Sub()
                main.Aside.SelectPage(10)
                Dim page = main.GetPage(10)
                ' Both version numbers are shown with a "V" in front.
                Assert.Equal({"EMS-15", "V1.2", "V3.4", "2024-05"}, {"Label12", "Label13", "Label14", "Label15"}.Select(Function(n) Ctl(Of Label)(page, n).Text).ToArray())
            End Sub)
    End Sub
End Class
