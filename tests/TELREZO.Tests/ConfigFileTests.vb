''' <summary>New, Save as, Save and Open from the main window's toolbar.</summary>
Public Class ConfigFileTests
    Inherits PageTest

    <Fact>
    Public Sub SaveAsNewOpenBringsThePagesBack()
        Dim main = StartMain()
        Dim path = TempFile()
        Run(Sub()
                main.Aside.SelectPage(1)
                Dim ports = CType(main.GetPage(1), Frm_PortSet)
                ' Index 6 differs from the 3 that New gives, so the value after reopening shows it
                ' came from the file.
                ports.UiComboBox1.SelectedIndex = 6
                BigConfig.Devices = {New _Device With {.id = 1, .title = "M1", .computationIds = {3}}}
                BigConfig.Computations = {New _Computation With {.id = 3, .title = "Voltage", .deviceId = 1, .label = New List(Of String) From {"电压", "Voltage"}}}
                BigConfig.DataSet = {New _Dataset With {.id = 1, .title = "Power", .sources = {New _Source With {.computationId = 3}}}}
                BigConfig.ColorSet = {New _ColorSet With {.id = 0, .value = "80FF0010"}}
            End Sub)
        ' UiSymbolButton5 saves to path. UiSymbolButton7 then starts a new configuration, which
        ' clears Devices and puts the port combo back at index 3.
        Toolbar(main, "UiSymbolButton5", path)
        Assert.True(IO.File.Exists(path))
        Toolbar(main, "UiSymbolButton7")
        Run(Sub()
                Assert.Null(BigConfig.Devices)
                Assert.Equal(3, CType(main.GetPage(1), Frm_PortSet).UiComboBox1.SelectedIndex)
            End Sub)
        Dim seen As New List(Of String)
        ' Opening must show no message and bring back the port index, devices, computation labels,
        ' dataset sources and colour values, with the path in the window title.
        Toolbar(main, "UiSymbolButton3", path, seen)
        Run(Sub()
                Assert.Empty(seen)
                Assert.Equal(6, CType(main.GetPage(1), Frm_PortSet).UiComboBox1.SelectedIndex)
                Assert.Equal("M1", BigConfig.Devices(0).title)
                Assert.Equal("Voltage", BigConfig.Computations(0).label(1))
                Assert.Equal(3, BigConfig.DataSet(0).sources(0).computationId)
                Assert.Equal("80FF0010", BigConfig.ColorSet(0).value)
                Assert.Contains(path, main.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub FileSavedRightAfterNewOpensWithoutMessage()
        Dim main = StartMain()
        Dim path = TempFile()
        Toolbar(main, "UiSymbolButton7")
        ' Empties CurrentFileName, so the save below starts with no current file name.
        Run(Sub() CurrentFileName = "")
        Toolbar(main, "UiSymbolButton4", path)
        ' A configuration saved straight after New holds a null ports value, and opening it must
        ' still succeed without a message.
        Assert.Contains("""ports"": null", IO.File.ReadAllText(path))
        Dim seen As New List(Of String)
        Toolbar(main, "UiSymbolButton3", path, seen)
        Run(Sub()
                Assert.Empty(seen)
                Assert.Null(BigConfig.Ports)
                Assert.Equal(path, CurrentFileName)
            End Sub)
    End Sub

    <Fact>
    Public Sub BrokenFileShowsFailedToRead()
        Dim main = StartMain()
        Dim path = TempFile()
        ' Text that begins like a configuration but is not valid JSON.
        IO.File.WriteAllText(path, "{ ""ports"": [ not json")
        Dim seen As New List(Of String)
        Toolbar(main, "UiSymbolButton3", path, seen)
        Assert.Single(seen)
        Assert.Contains(GetLangString(enum_LangStr.读取配置失败), seen(0))
        ' A failed open leaves CurrentFileName off the broken path.
        Assert.NotEqual(path, [Get](Function() CurrentFileName))
    End Sub
End Class
