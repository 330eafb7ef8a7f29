''' <summary>
''' Checks the main window as a whole: it starts with twelve menu entries and the Home page shown,
''' quits only after an OK answer to its confirmation, and keeps a style picked from the ExtendBox
''' menu across a quit and restart. Each test starts a window with StartMain and makes its checks
''' inside Run or [Get]. PageTests then selects each menu index from 0 to 11 and requires that page
''' to become current and visible with no message box raised.
''' </summary>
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
        ' OK is the only answer that closes: the window is then disposed and SystemCloseFlag is
        ' set, while Cancel left it visible.
        Assert.True([Get](Function() main.IsDisposed AndAlso SystemCloseFlag))
        ' A fresh window is started so the test ends with one open, as it began.
        StartMain()
    End Sub

    <Fact>
    Public Sub StylePickedFromTheExtendMenuColoursTheCardsAndIsKeptAfterQuit()
        Dim main = StartMain()
        ' The title band of the first device card on the devices page, as drawn.
        Dim band = Function(m As FrmMain) [Get](Function()
                                                     Dim card = AllControls(m.GetPage(2)).OfType(Of UC_Device).First()
                                                     Return Shown(card.UiTitlePanel1).GetPixel(card.UiTitlePanel1.Width \ 3, 2).ToArgb()
                                                 End Function)
        ' One device is configured so that page 2 has a card to sample.
        Dim withDevice = Sub() BigConfig.Devices = {New _Device With {.id = 1, .title = "M1"}}
        OpenPage(main, 2, withDevice)
        Dim before = band(main)
        Run(Sub()
                Ctl(Of Button)(main, "ExtendBox").PerformClick()
                Assert.True(main.UiContextMenuStrip1.Visible)
                Dim orange = main.UiContextMenuStrip1.Items.Cast(Of ToolStripItem).First(Function(i) i.Text = "Orange")
                Raise(main.UiContextMenuStrip1, "OnItemClicked", New ToolStripItemClickedEventArgs(orange))
                main.UiContextMenuStrip1.Close()
            End Sub)
        Dim picked = band(main)
        Assert.NotEqual(before, picked)
        Ui.Click(main, "UiSymbolButton8", Sub() AnswerBox("OK"))
        main = StartMain()
        OpenPage(main, 2, withDevice)
        ' The colour is the same after the restart, so the picked style was kept.
        Assert.Equal(picked, band(main))
        Run(Sub()
                ' Blue is put back both in the window and in the saved settings, because the
                ' picked style outlives a restart.
                main.UiStyleManager1.Style = Sunny.UI.UIStyle.Blue
                TELREZO.My.Settings.Style = main.UiStyleManager1.Style
                main.Aside.SelectPage(0)
            End Sub)
    End Sub
End Class

Public Class PageTests
    Inherits PageTest

    <Fact>
    Public Sub EveryMenuEntryShowsItsPageWithoutError()
        Dim main = StartMain()
        Run(Sub() InitConfig())
        Dim seen As New List(Of String)
        ' The range 0 to 11 covers the twelve menu entries counted at start.
        For i = 0 To 11
            Dim index = i
            Run(Sub()
                    AnswerBox("OK", seen)
                    main.Aside.SelectPage(index)
                    ClearDialogs()
                End Sub)
            ' Lets each page finish showing before its index and visibility are checked.
            Pump(100)
            Run(Sub()
                    Assert.Equal(index, CurrentpageIndex)
                    Assert.True(main.GetPage(index).Visible, "page " & index)
                End Sub)
        Next
        Assert.Empty(seen)
    End Sub
End Class
