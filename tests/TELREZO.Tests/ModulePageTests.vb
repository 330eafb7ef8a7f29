''' <summary>The modules page (page 4) and its card dialogs.</summary>
Public Class ModulePageTests
    Inherits PageTest

    ''' <summary>
    ''' Page 4 gets computations 1 Power and 2 Energy, so picker rows 0 and 1 give ids 1 and 2.
    ''' dataSets goes straight into BigConfig.DataSet and is Nothing when the caller gives none.
    ''' </summary>
    Private Shared Function Modules(main As FrmMain, Optional dataSets As _Dataset() = Nothing) As Frm_ModuleSet
        Return CType(OpenPage(main, 4, Sub()
                                           BigConfig.Computations = {Comp(1, "Power"), Comp(2, "Energy")}
                                           BigConfig.DataSet = dataSets
                                       End Sub), Frm_ModuleSet)
    End Function

    ''' <summary>
    ''' Cards come back in the order they sit in the flow panel, which here is the order they were
    ''' added.
    ''' </summary>
    Private Shared Function Cards(page As Frm_ModuleSet) As UC_Module()
        Return page.UiFlowLayoutPanel1.FlowLayoutPanel.Controls.OfType(Of UC_Module)().ToArray()
    End Function

    ''' <summary>
    ''' Clicks a card's button, runs answer on the dialog it opens, and forgets the answer if it is not used.
    ''' The card's Status and Curve buttons are hidden in its design, so the click is raised on the button.
    ''' </summary>
    Private Shared Sub CardDialog(card As UC_Module, button As String, dialog As String, answer As Action(Of Form))
        ' The handler is set before the click because the click opens the dialog, and the answer
        ' has to be waiting when it appears.
        OnDialog(dialog, answer)
        Raise(Ctl(Of Button)(card, button), "OnClick")
        ClearDialogs()
    End Sub

    <Fact>
    Public Sub ModulesWithIconDataStatusHeaderAndCurveComeBackAfterSaveAsNewOpen()
        Dim main = StartMain()
        Dim page = Modules(main, {New _Dataset With {.id = 4, .title = "Daily"}})
        Run(Sub()
                ' Each click adds one card. The two cards get module ids 1 and 2 in that order, as
                ' checked after the reload.
                Ctl(Of Button)(page, "uiSymbolButton1").PerformClick()
                Ctl(Of Button)(page, "uiSymbolButton1").PerformClick()
                Dim pv = Cards(page)(0), grid = Cards(page)(1)
                pv.UiTextBox1.Text = "PV"
                grid.UiTextBox1.Text = "Grid"
                ' Only the second card is switched off, so the reload must keep the two switches
                ' apart.
                grid.UiSwitch1.Active = False
                CardDialog(pv, "UiSymbolButton5", "Frm_SelectIco", Sub(f)
                                                                      ' Checking radio button 4 comes back as icoId 3.
                                                                      Ctl(Of RadioButton)(f, "UiRadioButton4").Checked = True
                                                                      Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                                                  End Sub)
                CardDialog(pv, "UiSymbolButton4", "Frm_VarData", Sub(f)
                                                                     ' Two picks, each added with uiSymbolButton1, become
                                                                     ' section1 with computation ids 1 then 2.
                                                                     PickComputation(0)()
                                                                     Ctl(Of Button)(f, "uiSymbolButton1").PerformClick()
                                                                     PickComputation(1)()
                                                                     Ctl(Of Button)(f, "uiSymbolButton1").PerformClick()
                                                                     Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                                                 End Sub)
                CardDialog(pv, "UiSymbolButton6", "Frm_BindStatus", Sub(f)
                                                                        Ctl(Of TextBox)(f, "UiTextBox1").Text = "Running"
                                                                        ' Row 1 binds the status to computation 2.
                                                                        PickComputation(1)()
                                                                        Ctl(Of Button)(f, "UiSymbolButton2").PerformClick()
                                                                        Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                                                    End Sub)
                CardDialog(pv, "uiSymbolButton1", "Frm_Highlight", Sub(f)
                                                                       ' The first highlight takes entry index 1 with
                                                                       ' maximum 100, and the second takes index 0 with
                                                                       ' maximum 50. They come back as section2 block ids 2
                                                                       ' and 1.
                                                                       Ctl(Of ComboBox)(f, "UiComboBox1").SelectedIndex = 1
                                                                       Ctl(Of Sunny.UI.UIIntegerUpDown)(f, "UiIntegerUpDown1").Value = 100
                                                                       Ctl(Of ComboBox)(f, "UiComboBox4").SelectedIndex = 0
                                                                       Ctl(Of Sunny.UI.UIIntegerUpDown)(f, "UiIntegerUpDown4").Value = 50
                                                                       Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                                                   End Sub)
                CardDialog(pv, "UiSymbolButton2", "Frm_EditChart", Sub(f)
                                                                       ' Index 0 is the only data set, id 4, stored as the
                                                                       ' single section3 entry.
                                                                       Ctl(Of ComboBox)(f, "UiComboBox1").SelectedIndex = 0
                                                                       Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                                                   End Sub)
            End Sub)
        Assert.Empty(SaveAsNewOpen(main))
        Run(Sub()
                Dim pv = Cards(page)(0), grid = Cards(page)(1)
                Assert.Equal({"PV", "Grid"}, {pv.UiTextBox1.Text, grid.UiTextBox1.Text})
                Assert.Equal({True, False}, {pv.UiSwitch1.Active, grid.UiSwitch1.Active})
                Dim m = pv.EditModule
                ' Ids follow creation order, and section1 holds exactly the two added entries.
                Assert.Equal({"1", "2", "2"}, {CStr(m.id), CStr(grid.EditModule.id), CStr(m.section1.Length)})
                Assert.Equal(3, m.icoId)
                Assert.Equal({1, 2}, m.section1.Select(Function(s) s.computationId).ToArray())
                Assert.Equal({"Running", "2"}, {m.status.title, CStr(m.status.computationId)})
                Assert.Equal({2, 100, 1, 50}, {m.section2(0).dataBlockId, CInt(m.section2(0).maxValue), m.section2(1).dataBlockId, CInt(m.section2(1).maxValue)})
                Assert.Equal({4}, m.section3.Single().dataSetIds)
            End Sub)
    End Sub

    <Fact>
    Public Sub CurveWithoutDataSetIsRefusedAndADeletedCardIsNotStored()
        Dim main = StartMain()
        ' No data sets are configured, so the chart dialog has nothing to choose.
        Dim page = Modules(main)
        Dim seen As New List(Of String)
        Run(Sub()
                Ctl(Of Button)(page, "uiSymbolButton1").PerformClick()
                Ctl(Of Button)(page, "uiSymbolButton1").PerformClick()
                CardDialog(Cards(page)(0), "UiSymbolButton2", "Frm_EditChart", Sub(f)
                                                                                   ' Records the refusal text shown when OK is pressed
                                                                                   ' with no data set chosen.
                                                                                   AnswerBox("OK", seen)
                                                                                   Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                                                                   ' The refused dialog stays open and is closed here.
                                                                                   f.Close()
                                                                               End Sub)
                Assert.Contains(GetLangString(enum_LangStr.数据来源不能为空), seen.Single())
                ' The refusal left the card's section3 unset.
                Assert.Null(Cards(page)(0).EditModule.section3)
                ' Confirms the delete asked for by the first card's UiSymbolButton3.
                AnswerBox("OK")
                Ctl(Of Button)(Cards(page)(0), "UiSymbolButton3").PerformClick()
                ClearDialogs()
                ' Modules are checked after another page is selected; only the second card, id 2,
                ' remains.
                main.Aside.SelectPage(0)
                Assert.Equal({2}, BigConfig.Modules.Select(Function(x) x.id).ToArray())
            End Sub)
    End Sub
End Class

''' <summary>The data set page (page 5) and the colour page (page 6).</summary>
Public Class DataSetAndColourPageTests
    Inherits PageTest

    ''' <summary>Answers Frm_AddDataVar with a computation (grid row), a name and a unit.</summary>
    Private Shared Sub AnswerSource(row As Integer, name As String, unit As String)
        ' The computation row is picked and UiSymbolButton2 pressed before the name and unit are
        ' filled in. OK then closes the dialog.
        OnDialog("Frm_AddDataVar", Sub(f)
                                       PickComputation(row)()
                                       Ctl(Of Button)(f, "UiSymbolButton2").PerformClick()
                                       Ctl(Of TextBox)(f, "txtName").Text = name
                                       Ctl(Of ComboBox)(f, "UiComboBox2").Text = unit
                                       Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                   End Sub)
    End Sub

    <Fact>
    Public Sub DataSetWithTwoSourcesComeBackAfterSaveAsNewOpen()
        Dim main = StartMain()
        ' Three computations, so picker rows 0, 1 and 2 give ids 1, 2 and 3.
        Dim page = CType(OpenPage(main, 5, Sub() BigConfig.Computations = {Comp(1, "Power"), Comp(2, "Energy"), Comp(3, "Load")}), Frm_DataSet)
        Run(Sub()
                ' Adds one empty data set card.
                Ctl(Of Button)(page, "uiSymbolButton1").PerformClick()
                Dim ds = page.UiFlowLayoutPanel1.FlowLayoutPanel.Controls.OfType(Of UC_DataSet).Single()
                ds.UiTextBox1.Text = "Daily"
                ' Both combo indexes are checked again after the reload.
                ds.UiComboBox1.SelectedIndex = 2
                ds.UiComboBox2.SelectedIndex = 1
                OnDialog("Frm_editDataSet", Sub(f)
                                                Dim grid = Ctl(Of DataGridView)(f, "UiDataGridView1")
                                                ' Each AnswerSource is set before its add click,
                                                ' since that click opens Frm_AddDataVar.
                                                AnswerSource(0, "PV power", "kW")
                                                Ctl(Of Button)(f, "uiSymbolButton1").PerformClick()
                                                AnswerSource(1, "Yield", "kWh")
                                                Ctl(Of Button)(f, "uiSymbolButton1").PerformClick()
                                                ' The first source is edited to another computation.
                                                AnswerSource(2, "Load power", "kW")
                                                ' Column 4 of row 0 edits the first source and is
                                                ' answered by the handler just set with row 2. The
                                                ' first source becomes computation 3, Load power,
                                                ' kW, while Yield stays computation 2.
                                                Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(4, 0))
                                                Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                            End Sub)
                ' The card's own uiSymbolButton1 opens Frm_editDataSet, which the handler above
                ' answers.
                Ctl(Of Button)(ds, "uiSymbolButton1").PerformClick()
                ClearDialogs()
            End Sub)
        Assert.Empty(SaveAsNewOpen(main))
        Run(Sub()
                Dim ds = page.UiFlowLayoutPanel1.FlowLayoutPanel.Controls.OfType(Of UC_DataSet).Single()
                Assert.Equal({"Daily", "2", "1"}, {ds.UiTextBox1.Text, CStr(ds.UiComboBox1.SelectedIndex), CStr(ds.UiComboBox2.SelectedIndex)})
                Assert.Equal({"3:Load power:kW", "2:Yield:kWh"}, ds.dataset.sources.Select(Function(s) s.computationId & ":" & s.title & ":" & s.unit).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub SixthSourceIsRefusedAndADeletedSourceIsNotStored()
        Dim main = StartMain()
        ' Five sources, S1 to S5, with computation ids 1 to 5 fill the data set to the limit the
        ' refusal below names.
        Dim sources = Enumerable.Range(1, 5).Select(Function(i) New _Source With {.computationId = i, .title = "S" & i}).ToArray()
        Dim page = CType(OpenPage(main, 5, Sub() BigConfig.DataSet = {New _Dataset With {.id = 0, .title = "Daily", .sources = sources}}), Frm_DataSet)
        Dim seen As New List(Of String)
        Run(Sub()
                Dim ds = page.UiFlowLayoutPanel1.FlowLayoutPanel.Controls.OfType(Of UC_DataSet).Single()
                OnDialog("Frm_editDataSet", Sub(f)
                                                ' The first box, the refusal of a sixth source, is
                                                ' recorded in seen.
                                                AnswerBox("OK", seen)
                                                Ctl(Of Button)(f, "uiSymbolButton1").PerformClick()
                                                ' The next box is the delete confirmation, answered
                                                ' without being recorded.
                                                AnswerBox("OK")
                                                ' Column 5 of row 1 deletes the second source,
                                                ' computation 2, leaving 1, 3, 4 and 5.
                                                Raise(Ctl(Of DataGridView)(f, "UiDataGridView1"), "OnCellContentClick", New DataGridViewCellEventArgs(5, 1))
                                                Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                            End Sub)
                Ctl(Of Button)(ds, "uiSymbolButton1").PerformClick()
                ClearDialogs()
                ' Only the refusal text was recorded.
                Assert.Contains(GetLangString(enum_LangStr.最多添加5条数据), seen.Single())
                Assert.Equal({1, 3, 4, 5}, ds.dataset.sources.Select(Function(s) s.computationId).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub ColourPickedWithTransparencyIsStoredAsHexAndComesBackAfterSaveAsNewOpen()
        Dim main = StartMain()
        Dim page = CType(OpenPage(main, 6), Frm_ColorSet)
        Run(Sub()
                Ctl(Of Button)(page, "uiSymbolButton1").PerformClick()
                Ctl(Of Button)(page, "uiSymbolButton1").PerformClick()
                Dim entries = page.UiFlowLayoutPanel1.FlowLayoutPanel.Controls.OfType(Of UC_ColorSet).ToArray()
                ' The name and transparency 128 go on the second entry, which keeps them after the
                ' first is deleted.
                entries(1).UiTextBox1.Text = "Alarm"
                entries(1).UiIntegerUpDown1.Value = 128
                ' The colour dialog opens on the colour it holds and gives it back on OK.
                entries(1).ColorDialog1.Color = Color.FromArgb(255, 16, 32)
                ' The OK button of the colour dialog's window is found by its text with the
                ' mnemonic ampersand removed.
                OnDialog("DialogForm", Sub(f) AllControls(f).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "OK").PerformClick())
                Raise(entries(1).Label1, "OnClick")
                ClearDialogs()
                ' The shown colour joins the dialog's RGB 255, 16, 32 with the up-down's alpha
                ' 128.
                Assert.Equal(Color.FromArgb(128, 255, 16, 32).ToArgb(), entries(1).Label1.BackColor.ToArgb())
                ' Another colour chosen in the dialog, then Cancel: the colour stays as it was.
                OnDialog("DialogForm", Sub(f)
                                           ' The dialog colour is set to blue before Cancel, so an
                                           ' unchanged label proves the Cancel choice was not
                                           ' applied.
                                           entries(1).ColorDialog1.Color = Color.Blue
                                           AllControls(f).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Cancel").PerformClick()
                                       End Sub)
                Raise(entries(1).Label1, "OnClick")
                ClearDialogs()
                Assert.Equal(Color.FromArgb(128, 255, 16, 32).ToArgb(), entries(1).Label1.BackColor.ToArgb())
                AnswerBox("OK")
                ' Deleting the first entry leaves the second with id 1.
                Ctl(Of Button)(entries(0), "UiSymbolButton3").PerformClick()
                ClearDialogs()
                Assert.Equal("1", entries(1).ColorID.Text)
            End Sub)
        Assert.Empty(SaveAsNewOpen(main))
        Run(Sub()
                Dim entry = page.UiFlowLayoutPanel1.FlowLayoutPanel.Controls.OfType(Of UC_ColorSet).Single()
                Assert.Equal({"Alarm", "128"}, {entry.UiTextBox1.Text, CStr(entry.UiIntegerUpDown1.Value)})
                ' The value is alpha then RGB in hex: 128, 255, 16 and 32 give 80, FF, 10 and 20.
                Assert.Equal(New _ColorSet With {.id = 1, .description = "Alarm", .value = "80FF1020"}, BigConfig.ColorSet.Single())
            End Sub)
    End Sub

    <Fact>
    Public Sub ListThatFailsToLoadIsKeptWhenItsPageIsLeft()
        Dim main = StartMain()
        Dim colours = {New _ColorSet With {.id = 1, .description = "Alarm", .value = "80FF10ZZ"}}
        Dim dataSets = {New _Dataset With {.id = 0, .title = "Daily", .type = 99}}
        Dim seen As New List(Of String)
        Run(Sub()
                ' Page 10 is selected first, so pages 6 and 5 are each entered and then left in
                ' turn.
                main.Aside.SelectPage(10)
                InitConfig()
                ' The colour value holds non-hex characters and the data set has a type its page
                ' cannot load, so each page reports a LoadData Error when it opens.
                BigConfig.ColorSet = colours
                BigConfig.DataSet = dataSets
                For Each index In {6, 5}
                    AnswerBox("OK", seen)
                    main.Aside.SelectPage(index)
                    ClearDialogs()
                    main.Aside.SelectPage(10)
                Next
                ' Assert.Same shows that leaving a page that failed to load left the original
                ' arrays in place and did not replace them.
                Assert.Same(colours, BigConfig.ColorSet)
                Assert.Same(dataSets, BigConfig.DataSet)
            End Sub)
        ' One LoadData Error for each of the two pages visited.
        Assert.Equal(2, seen.Where(Function(s) s.Contains("LoadData Error")).Count())
    End Sub
End Class
