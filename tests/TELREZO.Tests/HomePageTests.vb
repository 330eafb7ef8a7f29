''' <summary>The Home page layout editor (page 0): palette drops, tiles, their dialogs and the saving cards.</summary>
Public Class HomePageTests
    Inherits PageTest

    ''' <summary>Home page with two computations, a module and a data set to bind, and no tiles.</summary>
    Private Shared Function Home(main As FrmMain) As Frm_Home
        ' The ids set here are the ones read back later: module 4 becomes the tile's moduleId,
        ' data set 2 becomes the chart's dataSetIds, and list order makes picker row 0 computation
        ' 1 and row 1 computation 2.
        Return CType(OpenPage(main, 0, Sub()
                                           BigConfig.Computations = {Comp(1, "Power", unit:="kW"), Comp(2, "Energy", unit:="kWh")}
                                           BigConfig.Modules = {New _Module With {.id = 4, .title = "PV plant"}}
                                           BigConfig.DataSet = {New _Dataset With {.id = 2, .title = "Daily"}}
                                       End Sub), Frm_Home)
    End Function

    ' What a palette icon hands to DoDragDrop: a new tile of its kind, offered for Copy only.
    Private Shared Function PaletteModule(kind As enum_Ico) As UC_homeModule
        Return New UC_homeModule With {.ModType = kind}
    End Function

    ''' <summary>
    ''' Looks only at direct children of the named slot panel. SingleOrDefault gives Nothing for an
    ''' empty slot, which the delete test relies on, and throws if a slot holds two controls of type
    ''' T.
    ''' </summary>
    Private Shared Function Tile(Of T As Control)(page As Frm_Home, slot As String) As T
        Return Ctl(Of Panel)(page, slot).Controls.OfType(Of T).SingleOrDefault()
    End Function

    <Fact>
    Public Sub DroppedTilesEditedTileAndSavingCardComeBackAfterSaveAsNewOpen()
        Dim main = StartMain()
        Dim page = Home(main)
        Run(Sub()
                ' A palette drop offered as Copy must be accepted as Copy; the two drops after it
                ' are not checked for their effect.
                Assert.Equal(DragDropEffects.Copy, Drop(Ctl(Of Panel)(page, "Pnl1"), PaletteModule(enum_Ico.PV), DragDropEffects.Copy))
                Drop(Ctl(Of Panel)(page, "pnl7"), PaletteModule(enum_Ico.Load), DragDropEffects.Copy)
                Drop(Ctl(Of Panel)(page, "pnl11"), New UC_homeCurve With {.ModType = UC_homeCurve._EnumModType.饼图}, DragDropEffects.Copy)
                ' Edit the first tile: another icon, the module, and Computation 1.
                OnDialog("Frm_EditHomeModule", Sub(f)
                                                   ' This handler is registered before the picture in
                                                   ' Frm_EditHomeModule is clicked, since that click
                                                   ' opens Frm_SelectIco. The icon id 5 asserted after
                                                   ' the reload is tied to the radio button checked
                                                   ' here.
                                                   OnDialog("Frm_SelectIco", Sub(ico)
                                                                                 Ctl(Of RadioButton)(ico, "UiRadioButton6").Checked = True
                                                                                 Ctl(Of Button)(ico, "UiSymbolButton3").PerformClick()
                                                                             End Sub)
                                                   Raise(Ctl(Of PictureBox)(f, "PictureBox1"), "OnClick")
                                                   ' Index 0 is the only configured module, id 4.
                                                   Ctl(Of ComboBox)(f, "UiComboBox1").SelectedIndex = 0
                                                   ' Row 1 is computation 2, Energy, which the tile's
                                                   ' second label shows and blocks(2) stores.
                                                   PickComputation(1)()
                                                   Ctl(Of Button)(f, "UiSymbolButton7").PerformClick()
                                                   Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                               End Sub)
                ' The double-click on the tile's picture is what opens Frm_EditHomeModule, so the
                ' handler set above answers it.
                Raise(Tile(Of UC_homeModule)(page, "Pnl1").PictureBox1, "OnDoubleClick")
                ' The chart: its data set and name.
                OnDialog("Frm_EditHomeChart", Sub(f)
                                                  Ctl(Of TextBox)(f, "UiTextBox1").Text = "Yield"
                                                  ' Index 0 is the single configured data set, id 2.
                                                  Ctl(Of ComboBox)(f, "UiComboBox1").SelectedIndex = 0
                                                  Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                              End Sub)
                Raise(Tile(Of UC_homeCurve)(page, "pnl11").PictureBox1, "OnDoubleClick")
                ' The first saving card: name, computation and unit.
                OnDialog("Frm_homeSaving", Sub(f)
                                               Ctl(Of TextBox)(f, "UiTextBox1").Text = "CO2"
                                               ' Row 0 is computation 1, read back from section2(0)
                                               ' after the save.
                                               PickComputation(0)()
                                               Ctl(Of Button)(f, "UiSymbolButton2").PerformClick()
                                               Ctl(Of ComboBox)(f, "UiComboBox1").Text = "t"
                                               Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                           End Sub)
                Raise(Ctl(Of PictureBox)(page, "PictureBox1"), "OnDoubleClick")
                ' Drops any handler left unused so that it cannot answer a dialog in a later step.
                ClearDialogs()
                Assert.Equal("Energy", Tile(Of UC_homeModule)(page, "Pnl1").lbl2.Text)
                Assert.Equal("CO2", Ctl(Of Label)(page, "Label2").Text)
            End Sub)
        ' After the save the same page object is read again, so each check below proves a value
        ' survived the round trip.
        Assert.Empty(SaveAsNewOpen(main))
        Run(Sub()
                Dim pv = Tile(Of UC_homeModule)(page, "Pnl1")
                Assert.Equal({5, 4, 2}, {pv.homemodule.iconId, pv.homemodule.moduleId, pv.homemodule.blocks(2).computationId})
                Assert.Equal("Energy", pv.lbl2.Text)
                Dim load = Tile(Of UC_homeModule)(page, "pnl7")
                ' A tile's row follows its slot; pnl7 lies in row 1.
                Assert.Equal({enum_Ico.Load, 1}, {load.ModType, load.HowRow})
                Dim chart = Tile(Of UC_homeCurve)(page, "pnl11")
                ' The type is the stored value of the chart kind dropped on pnl11.
                Assert.Equal({"Yield", "2", "4"}, {chart.homeSection3.title, CStr(chart.homeSection3.dataSetIds.Single()), CStr(chart.homeSection3.type)})
                ' Three tiles in all, so the reload neither lost nor doubled one.
                Assert.Equal(3, AllControls(page).OfType(Of UC_homeModule).Count() + AllControls(page).OfType(Of UC_homeCurve).Count())
                Assert.Equal({"CO2", "1000t"}, {Ctl(Of Label)(page, "Label2").Text, Ctl(Of Label)(page, "Label3").Text})
                Assert.Equal(1, BigConfig.Home.section2(0).computationId)
            End Sub)
    End Sub

    <Fact>
    Public Sub TileDraggedOntoAnotherSwapsWithItAndDeleteEmptiesItsSlot()
        Dim main = StartMain()
        Dim page = Home(main)
        Run(Sub()
                Drop(Ctl(Of Panel)(page, "Pnl2"), PaletteModule(enum_Ico.PV), DragDropEffects.Copy)
                Drop(Ctl(Of Panel)(page, "pnl8"), PaletteModule(enum_Ico.Gen), DragDropEffects.Copy)
                Dim pv = Tile(Of UC_homeModule)(page, "Pnl2")
                ' A module is not taken by a chart slot, nor a chart by a module slot.
                Assert.Equal(DragDropEffects.None, Drop(Ctl(Of Panel)(page, "pnl12"), pv, DragDropEffects.Move))
                Assert.Equal(DragDropEffects.None, Drop(Ctl(Of Panel)(page, "Pnl3"), New UC_homeCurve, DragDropEffects.Copy))
                ' A tile moved onto another swaps slots and rows with it.
                Assert.Equal(DragDropEffects.Move, Drop(Ctl(Of Panel)(page, "pnl8"), pv, DragDropEffects.Move))
                Assert.Same(pv, Tile(Of UC_homeModule)(page, "pnl8"))
                Assert.Equal({enum_Ico.Gen, 0}, {Tile(Of UC_homeModule)(page, "Pnl2").ModType, Tile(Of UC_homeModule)(page, "Pnl2").HowRow})
                Assert.Equal(1, pv.HowRow)
                ' Answers with OK the delete confirmation raised by the tile's UiSymbolButton1.
                AnswerBox("OK")
                Raise(Ctl(Of Control)(Tile(Of UC_homeModule)(page, "Pnl2"), "UiSymbolButton1"), "OnClick")
                ClearDialogs()
                Assert.Null(Tile(Of UC_homeModule)(page, "Pnl2"))
                ' The stored layout is read only after another page is selected. Slots map to
                ' section1 counting from zero, so Pnl2 is section1(1) and pnl8 is section1(7).
                main.Aside.SelectPage(1)
                Assert.Null(BigConfig.Home.section1(1).blocks)
                Assert.Equal(enum_Ico.PV, CType(BigConfig.Home.section1(7).iconId, enum_Ico))
            End Sub)
    End Sub

    <Fact>
    Public Sub ChartWithoutDataSourceIsRefused()
        Dim main = StartMain()
        Dim page = Home(main)
        Dim seen As New List(Of String)
        Run(Sub()
                ' pnl13 is the third chart slot, stored as section3(2) below.
                Drop(Ctl(Of Panel)(page, "pnl13"), New UC_homeCurve With {.ModType = UC_homeCurve._EnumModType.直方图}, DragDropEffects.Copy)
                Dim chart = Tile(Of UC_homeCurve)(page, "pnl13")
                OnDialog("Frm_EditHomeChart", Sub(f)
                                                  Ctl(Of TextBox)(f, "UiTextBox1").Text = "Yield"
                                                  ' Captures the text of the message box shown when OK
                                                  ' is pressed with no data set chosen.
                                                  AnswerBox("OK", seen)
                                                  Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                                  ' Closed here, as the refused OK leaves the dialog
                                                  ' open.
                                                  f.Close()
                                              End Sub)
                Raise(chart.PictureBox1, "OnDoubleClick")
                ClearDialogs()
            End Sub)
        ' Polled outside Run until the single message has been recorded.
        WaitFor(Function() seen.Count = 1)
        Assert.Contains(GetLangString(enum_LangStr.数据来源不能为空), seen(0))
        Run(Sub()
                main.Aside.SelectPage(1)
                ' The refused chart left no data set ids in the stored layout.
                Assert.Null(BigConfig.Home.section3(2).dataSetIds)
            End Sub)
    End Sub
End Class
