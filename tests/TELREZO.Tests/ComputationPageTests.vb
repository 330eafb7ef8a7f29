''' <summary>The computations page (page 3) and its add dialog.</summary>
Public Class ComputationPageTests
    Inherits PageTest

    <Fact>
    Public Sub BoundComputationCannotBeDeletedAndAnUnboundOneIs()
        Dim main = StartMain()
        Run(Sub()
                InitConfig()
                ' Device 1 lists computation 1 in computationIds, which is what binds "Bound". No
                ' device lists "Free".
                BigConfig.Devices = {New _Device With {.id = 1, .title = "M1", .computationIds = {1}}}
                BigConfig.Computations = {Comp(1, "Bound", 1), Comp(2, "Free", -1)}
                main.Aside.SelectPage(3)
            End Sub)
        Dim grid = [Get](Function() Ctl(Of DataGridView)(main.GetPage(3), "UiDataGridView1"))
        ' Raises the grid's cell-content-click event on column 28, the delete column, for the
        ' given row.
        Dim clickDelete = Sub(row As Integer) Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(28, row))
        Dim seen As New List(Of String)
        Run(Sub()
                ' The answer is queued before the click because the delete handler shows its
                ' message while the click runs. seen collects the message text.
                AnswerBox("OK", seen)
                clickDelete(0)
                ClearDialogs()
            End Sub)
        ' Single also proves that only one message box appeared for the refused delete.
        Assert.Contains(GetLangString(enum_LangStr.计算量已绑定设备不能删除), seen.Single())
        Run(Sub()
                AnswerBox("OK")
                ' The unbound row is confirmed with OK and deleted. Switching to page 0 comes
                ' before the check on BigConfig.
                clickDelete(1)
                ClearDialogs()
                main.Aside.SelectPage(0)
            End Sub)
        Assert.Equal({"Bound"}, [Get](Function() BigConfig.Computations.Select(Function(c) c.title).ToArray()))
    End Sub

    <Fact>
    Public Sub DuplicateComputationNameIsRefused()
        Dim main = StartMain()
        Run(Sub()
                InitConfig()
                BigConfig.Computations = {Comp(1, "Voltage", -1)}
                main.Aside.SelectPage(3)
            End Sub)
        Dim seen As New List(Of String)
        ' The name typed matches the existing title exactly. The message answer is queued before
        ' OK, and the handler closes the form itself after the refused add.
        Ui.Click(main.GetPage(3), "uiSymbolButton1", Sub() OnDialog("Frm_AddVariable", Sub(f)
                                                                                          Ctl(Of TextBox)(f, "UiTextBox1").Text = "Voltage"
                                                                                          AnswerBox("OK", seen)
                                                                                          Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                                                                          f.Close()
                                                                                      End Sub))
        Assert.Contains(GetLangString(enum_LangStr.名称已使用), seen.Single())
        Run(Sub() main.Aside.SelectPage(0))
        ' The refused add leaves one computation in the configuration.
        Assert.Single([Get](Function() BigConfig.Computations))
    End Sub

    ''' <summary>Answers Frm_AddVariable: name, labels and output address, then more, then OK.</summary>
    Private Shared Sub AnswerComputation(name As String, outAddress As Integer, Optional more As Action(Of Form) = Nothing)
        ' UiTextBox1 becomes the title, UiTextBox7 becomes label(0) and UiIntegerUpDown4 becomes
        ' outAddress, so "Voltage" yields label(0) "Voltage-zh". more runs before OK, so extra
        ' fields and nested dialog answers are in place first.
        OnDialog("Frm_AddVariable", Sub(f)
                                        Ctl(Of TextBox)(f, "UiTextBox1").Text = name
                                        Ctl(Of TextBox)(f, "UiTextBox7").Text = name & "-zh"
                                        Ctl(Of TextBox)(f, "UiTextBox8").Text = name
                                        Ctl(Of Sunny.UI.UIIntegerUpDown)(f, "UiIntegerUpDown4").Value = outAddress
                                        more?.Invoke(f)
                                        Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                    End Sub)
    End Sub

    <Fact>
    Public Sub AddedComputationsWithAStringListComeBackFromCsvAndAfterSaveAsNewOpen()
        Dim main = StartMain()
        ' The .CSV file the page exports to and then imports from.
        Dim file = TempFile(".CSV")
        Run(Sub()
                main.Aside.SelectPage(0)
                ' InitConfig runs between leaving and re-entering page 3, so the page opens on the
                ' configuration it sets up.
                InitConfig()
                main.Aside.SelectPage(3)
            End Sub)
        Dim page = [Get](Function() main.GetPage(3))
        Ui.Click(page, "uiSymbolButton1", Sub() AnswerComputation("Voltage", 10, Sub(f)
                                                                                 ' UiTextBox4 becomes value and UiComboBox4 becomes
                                                                                 ' unit, checked below as "230" and "V".
                                                                                 Ctl(Of TextBox)(f, "UiTextBox4").Text = "230"
                                                                                 Ctl(Of ComboBox)(f, "UiComboBox4").Text = "V"
                                                                             End Sub))
        ' A string list pasted with Batch add.
        Ui.Click(page, "uiSymbolButton1", Sub() AnswerComputation("Mode", 11, Sub(f)
                                                                              ' The pairs are answered before UiSymbolButton1
                                                                              ' opens the list dialog. They come back as options
                                                                              ' with values 1 and 2, in the order given.
                                                                              AnswerStringList({"关", "开"}, {"Off", "On"})
                                                                              Ctl(Of Button)(f, "UiSymbolButton1").PerformClick()
                                                                          End Sub))
        ' A comma in the title makes the CSV round trip carry a field that contains its separator.
        Ui.Click(page, "uiSymbolButton1", Sub() AnswerComputation("Power, AC", 20, Sub(f)
                                                                               ' Protocol index 2 and frame id "1A2B" read back as
                                                                               ' protocolType 2 and frameId &H1A2B, that is 6699,
                                                                               ' so the text is taken as hexadecimal.
                                                                               Ctl(Of ComboBox)(f, "UiComboBox5").SelectedIndex = 2
                                                                               Ctl(Of TextBox)(f, "UiTextBox9").Text = "1A2B"
                                                                           End Sub))
        Run(Sub()
                ' Values and buttons under their own headings; only the string list has a view button.
                Dim grid = Ctl(Of DataGridView)(page, "UiDataGridView1")
                Assert.Equal(3, grid.Rows.Count)
                AssertCells(grid)
                ' Columns 27 and 28 carry the edit and delete texts on every row.
                Assert.All(grid.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.Equal({GetLangString(enum_LangStr.编辑), GetLangString(enum_LangStr.删除)}, {r.Cells(27).Value, r.Cells(28).Value}))
                ' Column 4 is a button cell only on the second row, "Mode", the one with options.
                Assert.Equal({False, True, False}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) TypeOf r.Cells(4) Is DataGridViewButtonCell).ToArray())
            End Sub)
        Ui.Click(page, "UiSymbolButton4", Sub() AnswerFile(file))
        ' Exporting leaves BigConfig.Computations null, so every value checked after the import
        ' below can only come from the file.
        Assert.Null([Get](Function() BigConfig.Computations))
        Ui.Click(page, "UiSymbolButton3", Sub() AnswerFile(file))
        Dim check = Sub()
                        Assert.Equal({"Voltage", "Mode", "Power, AC"}, BigConfig.Computations.Select(Function(c) c.title).ToArray())
                        Assert.Equal({"230", "V", "Voltage-zh"}, {CStr(BigConfig.Computations(0).value), BigConfig.Computations(0).unit, BigConfig.Computations(0).label(0)})
                        Assert.Equal({"关/Off", "开/On"}, BigConfig.Computations(1).options.Select(Function(o) o.label(0) & "/" & o.label(1)).ToArray())
                        Assert.Equal({1.0, 2.0}, BigConfig.Computations(1).options.Select(Function(o) o.value).ToArray())
                        Assert.Equal({2L, &H1A2BL, 20L}, {CLng(BigConfig.Computations(2).protocolType), BigConfig.Computations(2).frameId, CLng(BigConfig.Computations(2).outAddress)})
                    End Sub
        Run(check)
        ' SaveAsNewOpen must produce no messages. The grid and the configuration are then checked
        ' again with the same check.
        Assert.Empty(SaveAsNewOpen(main))
        Run(Sub()
                Assert.Equal(3, Ctl(Of DataGridView)(page, "UiDataGridView1").Rows.Count)
                check()
            End Sub)
    End Sub

    <Fact>
    Public Sub EditedComputationKeepsItsIdAndTakesTheNewValues()
        Dim main = StartMain()
        Run(Sub()
                main.Aside.SelectPage(0)
                InitConfig()
                BigConfig.Computations = {Comp(5, "Voltage", -1), Comp(6, "Current", -1)}
                main.Aside.SelectPage(3)
                ' The dialog answer is queued before the edit click on column 27 of row 0, which
                ' is "Voltage", id 5.
                AnswerComputation("Load", 7, Sub(f) Ctl(Of TextBox)(f, "UiTextBox4").Text = "12.5")
                Dim grid = Ctl(Of DataGridView)(main.GetPage(3), "UiDataGridView1")
                Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(27, 0))
                ClearDialogs()
                AssertCells(grid)
                ' The delete text stays in column 28 after the edit.
                Assert.Equal(GetLangString(enum_LangStr.删除), grid.Rows(0).Cells(28).Value)
                main.Aside.SelectPage(0)
                Dim edited = BigConfig.Computations(0)
                ' The id stays 5 while title, value, outAddress and label(0) take the new entries.
                ' Row 1, "Current", is untouched.
                Assert.Equal({"5", "Load", "12.5", "7", "Load-zh"}, {CStr(edited.id), edited.title, CStr(edited.value), CStr(edited.outAddress), edited.label(0)})
                Assert.Equal("Current", BigConfig.Computations(1).title)
            End Sub)
    End Sub
End Class
