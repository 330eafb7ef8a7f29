Public Class MainWindowTests
    <Fact>
    Public Sub StartShowsMenuAndHomePage()
        Dim main = StartMain()
        Run(Sub()
                Assert.Equal(12, main.Aside.Nodes.Count)
                Assert.Equal(0, CurrentpageIndex)
                Assert.IsType(Of Frm_Home)(main.GetPage(0))
                Assert.True(main.GetPage(0).Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub QuitAsksAndClosesOnlyOnOk()
        Dim main = StartMain()
        Ui.Click(main, "UiSymbolButton8", Sub() AnswerBox("Cancel"))
        Assert.True([Get](Function() main.Visible))
        Ui.Click(main, "UiSymbolButton8", Sub() AnswerBox("OK"))
        Assert.True([Get](Function() main.IsDisposed AndAlso SystemCloseFlag))
        StartMain()
    End Sub
End Class

Public Class PageTests
    Inherits PageTest

    <Fact>
    Public Sub EveryMenuEntryShowsItsPageWithoutError()
        Dim main = StartMain()
        Run(Sub() InitConfig())
        Dim seen As New List(Of String)
        For i = 0 To 11
            Dim index = i
            Run(Sub()
                    AnswerBox("OK", seen)
                    main.Aside.SelectPage(index)
                    ClearDialogs()
                End Sub)
            Pump(100)
            Run(Sub()
                    Assert.Equal(index, CurrentpageIndex)
                    Assert.True(main.GetPage(index).Visible, "page " & index)
                End Sub)
        Next
        Assert.Empty(seen)
    End Sub
End Class
