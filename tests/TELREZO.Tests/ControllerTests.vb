Imports Controller

''' <summary>The jobs that talk to the controller, against the stand-in on 127.0.0.1.</summary>
Public Class ControllerTests
    Inherits PageTest

    Private ReadOnly server As ControllerServer
    Private ReadOnly port As Integer = FreePort()

    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test gets its own server on its own free
    ''' port. The remote address and port are set on the UI thread.
    ''' </summary>
    Public Sub New()
        server = New ControllerServer(port)
        server.Start()
        StartMain()
        Run(Sub()
                RemoteIP = "127.0.0.1"
                RemotePort = port
            End Sub)
    End Sub

    ''' <summary>
    ''' Some tests stop the server themselves. The Try keeps anything a second Stop throws from
    ''' skipping the base Dispose.
    ''' </summary>
    Public Overrides Sub Dispose()
        Try
            server.Stop()
        Catch
        End Try
        MyBase.Dispose()
    End Sub

    <Fact>
    Public Sub SetDialogPointsAtControllerAndSwitchesLanguage()
        Dim main = StartMain()
        Ui.Click(main, "UiSymbolButton6", Sub() OnDialog("Frm_SoftSet", Sub(f)
                                                                            Ctl(Of TextBox)(f, "UiipTextBox1").Text = "127.0.0.1"
                                                                            Ctl(Of TextBox)(f, "UiTextBox1").Text = "18099"
                                                                            ' Index 1 selects _Language.英文. The first node's
                                                                            ' text is compared with GetLangString and with the
                                                                            ' Chinese literal to show the menu was relabelled.
                                                                            Ctl(Of ComboBox)(f, "UiComboBox1").SelectedIndex = 1
                                                                            Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                                                        End Sub))
        Run(Sub()
                Assert.Equal("127.0.0.1", RemoteIP)
                Assert.Equal(18099, RemotePort)
                Assert.Equal(18099, TELREZO.My.Settings.RemotePort)
                Assert.Equal(_Language.英文, Language)
                Assert.Equal(GetLangString(enum_LangStr.首页), main.Aside.Nodes(0).Text)
                Assert.NotEqual("首页", main.Aside.Nodes(0).Text)
                ' Language and the saved setting are put back, and Linguister relabels the window
                ' so later tests see the original text.
                Language = _Language.简体中文
                TELREZO.My.Settings.Language = 0
                main.Linguister()
            End Sub)
    End Sub

    <Fact>
    Public Sub WriteThenReadBringsTheWrittenConfigurationBack()
        Dim main = StartMain()
        Run(Sub() BigConfig.Computations = {New _Computation With {.id = 1, .title = "SOC", .value = 55, .label = New List(Of String) From {"电量", "SOC"}}})
        Dim seen As New List(Of String)
        ' Writing shows two boxes: the first is answered with the default, and the second's text
        ' is collected.
        Ui.Click(main, "UiSymbolButton2", Sub() AnswerBox(), Sub() AnswerBox("OK", seen))
        Assert.Equal("SOC", CStr(server.Config("computations")(0)("title")))
        Assert.Contains(GetLangString(enum_LangStr.写入成功), seen.Single())
        ' The local title changes after the write, so the read below can only bring back "SOC"
        ' from the controller.
        Run(Sub() BigConfig.Computations(0).title = "changed")
        seen.Clear()
        Ui.Click(main, "uiSymbolButton1", Sub() AnswerBox("OK", seen))
        Assert.Contains(GetLangString(enum_LangStr.读取成功), seen.Single())
        Run(Sub() Assert.Equal("SOC", BigConfig.Computations(0).title))
    End Sub

    <Fact>
    Public Sub ReadFromStoppedControllerShowsTheErrorOnce()
        Dim main = StartMain()
        ' The server is stopped before the read. Two answers are queued, yet Single below shows
        ' only one box appears.
        server.Stop()
        Run(Sub() BigConfig.About.model = "kept")
        Dim seen As New List(Of String)
        Ui.Click(main, "uiSymbolButton1", Sub() AnswerBox("OK", seen), Sub() AnswerBox("OK", seen))
        Assert.Single(seen)
        Assert.DoesNotContain(GetLangString(enum_LangStr.读取成功), seen(0))
        ' The failed read leaves the local configuration as it was.
        Run(Sub() Assert.Equal("kept", BigConfig.About.model))
    End Sub

    <Fact>
    Public Sub SystemPageSetsAndShowsTheControllerClock()
        Dim main = StartMain()
        Run(Sub() main.Aside.SelectPage(9))
        Dim page = [Get](Function() main.GetPage(9))
        Dim seen As New List(Of String)
        Run(Sub()
                AnswerBox("OK", seen)
                ' The pickers hold 2030-01-02 03:04:05 and the time zone is index 0, which the
                ' server must report as Mod_ParaSet.TimeZone(0).
                Ctl(Of DateTimePicker)(page, "UiDatePicker1").Value = New Date(2030, 1, 2)
                Ctl(Of DateTimePicker)(page, "UiTimePicker1").Value = New Date(2030, 1, 2, 3, 4, 5)
                Ctl(Of ComboBox)(page, "UiComboBox2").SelectedIndex = 0
                Ctl(Of Button)(page, "UiSymbolButton1").PerformClick()
            End Sub)
        WaitFor(Function() server.TimeZoneId <> "")
        Assert.Equal(Mod_ParaSet.TimeZone(0), server.TimeZoneId)
        WaitFor(Function() seen.Count = 1)
        Assert.Contains(GetLangString(enum_LangStr.写入成功), seen(0))
        Run(Sub() ClearDialogs())
        ' Only up to the minute is compared, since the shown clock keeps running once set.
        WaitFor(Function() Ctl(Of Label)(page, "Label12").Text.StartsWith("2030-01-02 03:04"))
        server.Stop()
        ' After the server stops, the label falls back to "---". This wait is given 20000 rather
        ' than the default.
        WaitFor(Function() Ctl(Of Label)(page, "Label12").Text = "---", 20000)
    End Sub

    <Fact>
    Public Sub LadderWrittenToTheControllerIsReadBackOntoThePlcPage()
        Dim main = StartMain()
        ' The PLC page opens on computation 7 and the program from PlcTests.Program.
        Dim page = CType(OpenPage(main, 8, Sub()
                                               BigConfig.Computations = {Comp(7, "Load")}
                                               BigConfig.PLC.PlcNode = PlcTests.Program()
                                           End Sub), Frm_PLC)
        Ui.Click(main, "UiSymbolButton2", Sub() AnswerBox(), Sub() AnswerBox("OK"))
        Run(Sub()
                AnswerBox("OK")
                ' With OK queued, clicking Pic1 on the head inside the second block removes it,
                ' leaving two controls.
                Raise(page.FLPMain.Controls(1).Controls.OfType(Of PLC_User_Head).Single().Pic1, "OnClick")
                ClearDialogs()
                Assert.Equal(2, page.FLPMain.Controls.Count)
            End Sub)
        ' Reading from the controller brings back the three controls written before the deletion.
        Ui.Click(main, "uiSymbolButton1", Sub() AnswerBox("OK"))
        Run(Sub()
                Assert.Equal(3, page.FLPMain.Controls.Count)
                page.WriteValue()
                ' After WriteValue, the JSON of BigConfig.PLC.PlcNode must equal that of the
                ' original program, which compares the two by value rather than by reference.
                Assert.Equal(Newtonsoft.Json.JsonConvert.SerializeObject(PlcTests.Program()), Newtonsoft.Json.JsonConvert.SerializeObject(BigConfig.PLC.PlcNode))
            End Sub)
    End Sub
End Class
