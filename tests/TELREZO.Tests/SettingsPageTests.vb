''' <summary>The custom settings page (page 7): CSV export and import of the setting items.</summary>
Public Class SettingsPageTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub() StartMain().Aside.SelectPage(0))
    End Sub

    <Fact>
    Public Sub RenamedGroupComesBackUnderItsNewNameAfterCsvRoundTrip()
        Dim main = StartMain()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".CSV")
        Run(Sub()
                InitConfig()
                BigConfig.Configs = {New _Config With {.title = "Old", .configs = {
                    New _Computation With {.id = 1, .title = "Speed", .groupName = "Old", .value = 3, .outAddress = 10, .outRatio = 1,
                                           .label = New List(Of String) From {"速度", "Speed"}}}}}
                main.Aside.SelectPage(7)
                Dim group = AllControls(main.GetPage(7)).OfType(Of UC_ConfigGroup).Single()
                group.UiTextBox1.Text = "New"
            End Sub)
        Dim page = [Get](Function() main.GetPage(7))
        Ui.Click(page, "UiSymbolButton4", Sub() AnswerFile(file))
        Assert.Contains(",Speed,3,", IO.File.ReadAllText(file))
        Run(Sub() BigConfig.Configs = Nothing)
        Ui.Click(page, "UiSymbolButton3", Sub() AnswerFile(file))
        Run(Sub()
                Assert.Equal("New", BigConfig.Configs.Single().title)
                Assert.Equal("Speed", BigConfig.Configs(0).configs.Single().title)
                Assert.Equal("New", AllControls(page).OfType(Of UC_ConfigGroup).Single().UiTextBox1.Text)
            End Sub)
    End Sub
End Class

''' <summary>The port settings page (page 1) and the About page (page 10).</summary>
Public Class PortAndAboutTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub() StartMain().Aside.SelectPage(0))
    End Sub

    <Fact>
    Public Sub LeavingThePortPageStoresAllSixPortsAndTheMaskAndGateway()
        Dim main = StartMain()
        Run(Sub()
                InitConfig()
                main.Aside.SelectPage(1)
                Dim page = main.GetPage(1)
                Ctl(Of ComboBox)(page, "UiComboBox6").SelectedIndex = 5
                Ctl(Of ComboBox)(page, "UiComboBox15").SelectedIndex = 2
                Ctl(Of TextBox)(page, "UiipTextBox2").Text = "255.255.0.0"
                Ctl(Of TextBox)(page, "UiipTextBox3").Text = "127.0.0.254"
                main.Aside.SelectPage(0)
                Assert.Equal(6, BigConfig.Ports.Length)
                Assert.Equal(5, BigConfig.Ports(1).baudRate)
                Assert.Equal(2, BigConfig.Ports(4).baudRate)
                Assert.Equal("255.255.0.0", BigConfig.Ports(5).mask)
                Assert.Equal("127.0.0.254", TELREZO.My.Settings.Gateway)
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionsOfTheConfiguration()
        Dim main = StartMain()
        Run(Sub()
                InitConfig()
                BigConfig.About = New _About With {.model = "EMS-15", .softwareVersion = "1.2", .hardwareVersion = "3.4", .PD = "2024-05"}
                main.Aside.SelectPage(10)
                Dim page = main.GetPage(10)
                Assert.Equal({"EMS-15", "V1.2", "V3.4", "2024-05"}, {"Label12", "Label13", "Label14", "Label15"}.Select(Function(n) Ctl(Of Label)(page, n).Text).ToArray())
            End Sub)
    End Sub
End Class
