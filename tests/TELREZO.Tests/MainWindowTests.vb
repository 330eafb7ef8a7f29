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
End Class
