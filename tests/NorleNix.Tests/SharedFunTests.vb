''' <summary>SharedFun's value formatting that the host shows register values with.</summary>
Public Class SharedFunTests
    <Fact>
    Public Sub DoubleNumTruncatesOrRoundsUpAsAsked()
        ' With 截取, digits past the requested places are dropped: 1.299 becomes "1.2" and 3.96
        ' becomes "3". 0.29 keeps both places even though it has no exact binary form. With 进位,
        ' 1.21 goes up to "1.3".
        Assert.Equal("1.2", SharedFun.GetDoubleNum(1.299, 1, SharedFun.Add_Cut.截取))
        Assert.Equal("3", SharedFun.GetDoubleNum(3.96, 0, SharedFun.Add_Cut.截取))
        Assert.Equal("0.29", SharedFun.GetDoubleNum(0.29, 2, SharedFun.Add_Cut.截取))
        Assert.Equal("1.3", SharedFun.GetDoubleNum(1.21, 1, SharedFun.Add_Cut.进位))
    End Sub

    <Fact>
    Public Sub MonitorValueMarksAndSigns()
        ' 32767 and 32766 come back as marks, not numbers. 65535 reads as -1 at one decimal place,
        ' "-0.1".
        Assert.Equal("++++", SharedFun.GetMonitorValue(32767, 1))
        Assert.Equal("####", SharedFun.GetMonitorValue(32766, 1))
        Assert.Equal("-0.1", SharedFun.GetMonitorValue(65535, 1))
    End Sub
End Class
