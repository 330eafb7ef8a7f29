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
