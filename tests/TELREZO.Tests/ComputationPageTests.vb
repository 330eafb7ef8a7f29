Imports System.Reflection

''' <summary>The computations page (page 3) and its add dialog.</summary>
Public Class ComputationPageTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub() StartMain().Aside.SelectPage(0))
    End Sub

    Private Shared Function Comp(id As Integer, title As String, deviceId As Integer) As _Computation
        Return New _Computation With {.id = id, .title = title, .deviceId = deviceId, .outAddress = -1, .outRatio = 1, .inRatio = 1,
                                      .label = New List(Of String) From {title, title}}
    End Function

    <Fact>
    Public Sub BoundComputationCannotBeDeletedAndAnUnboundOneIs()
        Dim main = StartMain()
        Run(Sub()
                InitConfig()
                BigConfig.Devices = {New _Device With {.id = 1, .title = "M1", .computationIds = {1}}}
                BigConfig.Computations = {Comp(1, "Bound", 1), Comp(2, "Free", -1)}
                main.Aside.SelectPage(3)
            End Sub)
        Dim grid = [Get](Function() Ctl(Of DataGridView)(main.GetPage(3), "UiDataGridView1"))
        Dim clickDelete = Sub(row As Integer) GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).
                                                  Invoke(grid, {New DataGridViewCellEventArgs(28, row)})
        Dim seen As New List(Of String)
        Run(Sub()
                AnswerBox("OK", seen)
                clickDelete(0)
                ClearDialogs()
            End Sub)
        Assert.Contains(GetLangString(enum_LangStr.计算量已绑定设备不能删除), seen.Single())
        Run(Sub()
                AnswerBox("OK")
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
        Ui.Click(main.GetPage(3), "uiSymbolButton1", Sub() OnDialog("Frm_AddVariable", Sub(f)
                                                                                          Ctl(Of TextBox)(f, "UiTextBox1").Text = "Voltage"
                                                                                          AnswerBox("OK", seen)
                                                                                          Ctl(Of Button)(f, "UiSymbolButton3").PerformClick()
                                                                                          f.Close()
                                                                                      End Sub))
        Assert.Contains(GetLangString(enum_LangStr.名称已使用), seen.Single())
        Run(Sub() main.Aside.SelectPage(0))
        Assert.Single([Get](Function() BigConfig.Computations))
    End Sub
End Class
