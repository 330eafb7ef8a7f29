Public Module Program
    Private settingsReset As Boolean

    ''' <summary>The main window, as the application framework starts it: My.Forms' default instance, shown.</summary>
    Public Function StartMain() As FrmMain
        Return [Get](Function()
                         Dim f = TELREZO.My.MyProject.Forms.FrmMain
                         If f.Visible Then Return f
                         ' Settings left by an earlier run (a style, an address) must not change how the program
                         ' starts, and no test may reach the controller address the program names: port 1 here
                         ' answers nothing. Within a run, what Quit keeps stays for the next start.
                         If Not settingsReset Then TELREZO.My.Settings.Style = CInt(TELREZO.My.Settings.Properties("Style").DefaultValue)
                         settingsReset = True
                         TELREZO.My.Settings.Language = 0
                         TELREZO.My.Settings.RemoteIP = "127.0.0.1"
                         TELREZO.My.Settings.RemotePort = 1
                         SystemCloseFlag = False
                         f.Show()
                         Return f
                     End Function)
    End Function

    Public Function TempFile(Optional extension As String = ".jsonc") As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), "telrezo_" & Guid.NewGuid().ToString("N") & extension)
    End Function

    ''' <summary>Clicks a toolbar button, answering the message box or file dialog it opens.</summary>
    Public Sub Toolbar(main As FrmMain, button As String, Optional file As String = Nothing, Optional seen As List(Of String) = Nothing)
        If file Is Nothing Then
            Ui.Click(main, button, Sub() AnswerBox("OK", seen))
        Else
            Ui.Click(main, button, Sub() AnswerFile(file), Sub() AnswerBox("OK", seen))
        End If
    End Sub

    ''' <summary>Save as a new file, New, then Open that file; returns the messages that Open showed.</summary>
    Public Function SaveAsNewOpen(main As FrmMain) As List(Of String)
        Dim path = TempFile()
        Toolbar(main, "UiSymbolButton5", path)
        Toolbar(main, "UiSymbolButton7")
        Assert.Null([Get](Function() BigConfig.Computations))
        Dim seen As New List(Of String)
        Toolbar(main, "UiSymbolButton3", path, seen)
        Return seen
    End Function

    ''' <summary>Answers Frm_SelectVariable by choosing the computation in row index.</summary>
    Public Function PickComputation(index As Integer) As Action
        Return Sub() OnDialog("Frm_SelectVariable", Sub(f)
                                                        Dim grid = Ctl(Of DataGridView)(f, "UiDataGridView1")
                                                        AssertCells(grid)
                                                        grid.CurrentCell = grid.Rows(index).Cells(1)
                                                        Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                                    End Sub)
    End Function

    ''' <summary>Each row of grid has one cell a column, so every value stands under its own heading.</summary>
    Public Sub AssertCells(grid As DataGridView)
        Assert.All(grid.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.Equal(grid.ColumnCount, r.Cells.Count))
    End Sub

    ''' <summary>A computation as the add dialog makes one: no output address, ratios 1, labels in both languages.</summary>
    Friend Function Comp(id As Integer, title As String, Optional deviceId As Integer = -1, Optional unit As String = Nothing) As _Computation
        Return New _Computation With {.id = id, .title = title, .deviceId = deviceId, .unit = unit, .outAddress = -1, .outRatio = 1, .inRatio = 1,
                                      .label = New List(Of String) From {title, title}}
    End Function

    ''' <summary>
    ''' Starts a new configuration, lets setup fill it, and opens page index from the menu. A page
    ''' stores itself when it is left, so it is left for the About page, which stores nothing, first.
    ''' </summary>
    Public Function OpenPage(main As FrmMain, index As Integer, Optional setup As Action = Nothing) As Sunny.UI.UIPage
        Return [Get](Function()
                         main.Aside.SelectPage(10)
                         InitConfig()
                         setup?.Invoke()
                         main.Aside.SelectPage(index)
                         Return main.GetPage(index)
                     End Function)
    End Function

    ''' <summary>Answers Frm_EditVarStr: pastes the Chinese and English texts with Batch add, then OK.</summary>
    Public Sub AnswerStringList(chinese As String(), english As String())
        OnDialog("Frm_EditVarStr", Sub(s)
                                       OnDialog("Frm_AddVarStr", Sub(b)
                                                                     Ctl(Of TextBox)(b, "UiTextBox1").Text = String.Join(vbCrLf, chinese)
                                                                     Ctl(Of TextBox)(b, "UiTextBox2").Text = String.Join(vbCrLf, english)
                                                                     Ctl(Of Button)(b, "UiSymbolButton3").PerformClick()
                                                                 End Sub)
                                       Ctl(Of Button)(s, "uiSymbolButton1").PerformClick()
                                       Ctl(Of Button)(s, "UiSymbolButton3").PerformClick()
                                   End Sub)
    End Sub
End Module

''' <summary>Tests whose every test leaves the program on its Home page, as it starts.</summary>
Public MustInherit Class PageTest
    Implements IDisposable

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Run(Sub() StartMain().Aside.SelectPage(0))
    End Sub
End Class
