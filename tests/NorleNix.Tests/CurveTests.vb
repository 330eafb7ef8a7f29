''' <summary>Adding and modifying a sensor curve in the shared curve document.</summary>
Public Class CurveTests
    ''' <summary>
    ''' xmlDoc, ifTipSave and selectCurve are shared by every test and by the dialogs, so each test
    ''' first resets them: an empty document with the three type sections, no pending save and no
    ''' selected curve.
    ''' </summary>
    Private Shared Sub NewDocument()
        xmlDoc.LoadXml("<Curve><TempCurve/><PressCurve/><LevelCurve/></Curve>")
        ifTipSave = False
        selectCurve = Nothing
    End Sub

    ''' <summary>Opens dialog, lets fill set it up and presses OK; returns the result and the messages shown.</summary>
    Private Shared Function RunDialog(dialog As Func(Of Form), fill As Action(Of Form), seen As List(Of String)) As DialogResult
        Dim result As DialogResult
        Run(Sub()
                ' dialog() is called here only for its type name; the form that is actually shown
                ' is a second instance created further down.
                OnDialog(dialog().GetType().Name, Sub(f)
                                                       fill(f)
                                                       Ctl(Of Button)(f, "Button1").PerformClick()
                                                       ' If the click refused the input, the form is still
                                                       ' visible, and ShowDialog would never return;
                                                       ' closing it lets the run go on.
                                                       If f.Visible Then f.Close()
                                                   End Sub)
                AnswerBox("OK", seen)
                Using f = dialog()
                    result = f.ShowDialog()
                End Using
                ClearDialogs()
            End Sub)
        Return result
    End Function

    Private Shared Sub SetPoints(f As Form, xs As Integer(), ys As Integer())
        ' Boxes 1–8 take the eight x values and boxes 9–16 the eight y values. For example, at i =
        ' 7, NumericUpDown8 gets xs(7) and NumericUpDown16 gets ys(7).
        For i = 0 To 7
            Ctl(Of NumericUpDown)(f, "NumericUpDown" & (i + 1)).Value = xs(i)
            Ctl(Of NumericUpDown)(f, "NumericUpDown" & (i + 9)).Value = ys(i)
        Next
    End Sub

    <Fact>
    Public Sub AddedCurveStandsUnderItsTypeWithEightPoints()
        NewDocument()
        Dim seen As New List(Of String)
        Dim result = RunDialog(Function() New frm_AddCurve, Sub(f)
                                                                Ctl(Of TextBox)(f, "TextBox1").Text = "PT100"
                                                                ' Index 1 files the curve under PressCurve, as the
                                                                ' XPath below checks; the modify test shows that
                                                                ' index 2 goes to LevelCurve.
                                                                Ctl(Of ComboBox)(f, "ComboBox1").SelectedIndex = 1
                                                                SetPoints(f, {0, 10, 20, 30, 40, 50, 60, 70}, {5, 6, 7, 8, 9, 10, 11, 12})
                                                            End Sub, seen)
        ' Acceptance returns Yes rather than OK, shows no message and sets ifTipSave.
        Assert.Equal(DialogResult.Yes, result)
        Assert.Empty(seen)
        Assert.True(ifTipSave)
        Dim node = xmlDoc.SelectSingleNode("Curve/PressCurve/CurveNode")
        Assert.Equal("PT100", node("Name").InnerText)
        Assert.Equal(8, node("Point").ChildNodes.Count)
        ' Each point is stored as the text "(x,y)". The eighth point is xs(7) = 70 and ys(7) = 12,
        ' giving "(70,12)".
        Assert.Equal("(70,12)", node("Point").ChildNodes(7).InnerText)
        Assert.Null(xmlDoc.SelectSingleNode("Curve/TempCurve/CurveNode"))
    End Sub

    <Fact>
    Public Sub EmptyNameAndFallingPointAreRefused()
        NewDocument()
        Dim seen As New List(Of String)
        ' Single() also checks that only one message appeared for the empty name.
        RunDialog(Function() New frm_AddCurve, Sub(f) Ctl(Of TextBox)(f, "TextBox1").Text = "", seen)
        Assert.Contains(Info(info_Text.请输入曲线名称), seen.Single())
        seen.Clear()
        RunDialog(Function() New frm_AddCurve, Sub(f)
                                                   Ctl(Of TextBox)(f, "TextBox1").Text = "bad"
                                                   ' The third x (5) is below the second (10). The y
                                                   ' values are all equal and bring no second message,
                                                   ' so the one message seen is the falling-point
                                                   ' refusal.
                                                   SetPoints(f, {0, 10, 5, 30, 40, 50, 60, 70}, {0, 0, 0, 0, 0, 0, 0, 0})
                                               End Sub, seen)
        Assert.Contains(Info(info_Text.该点的坐标不能小于前一个坐标点), seen.Single())
        ' Neither refused attempt leaves a CurveNode in the document or sets ifTipSave.
        Assert.Null(xmlDoc.SelectSingleNode("//CurveNode"))
        Assert.False(ifTipSave)
    End Sub

    <Fact>
    Public Sub ModifiedCurveMovesToItsNewType()
        NewDocument()
        ' A TempCurve entry with points (0,0)…(7,7) is built by hand, and selectCurve points at
        ' its nodes, as the state frm_ModifyCurve starts from.
        Dim node = GetNode(xmlDoc, "Curve/TempCurve").AppendChild(xmlDoc.CreateElement("CurveNode"))
        node.AppendChild(xmlDoc.CreateElement("Name")).InnerText = "old"
        Dim points = node.AppendChild(xmlDoc.CreateElement("Point"))
        For i = 0 To 7
            points.AppendChild(xmlDoc.CreateElement("Item")).InnerText = $"({i},{i})"
        Next
        selectCurve = New _SelectCurve With {.CurveNode = node, .CurveNameNode = node("Name"), .CurvePointNode = points,
                                             .CurveTypeNode = node.ParentNode, .CurveType = 0,
                                             .PointXY = Enumerable.Range(0, 8).Select(Function(i) New Point(i, i)).ToArray()}
        ' Type index 2 is LevelCurve. NumericUpDown16 is the y of the eighth point, so that point
        ' becomes (7,900) both in the XML and in selectCurve.PointXY.
        Dim result = RunDialog(Function() New frm_ModifyCurve, Sub(f)
                                                                   Ctl(Of TextBox)(f, "TextBox1").Text = "new"
                                                                   Ctl(Of ComboBox)(f, "ComboBox1").SelectedIndex = 2
                                                                   Ctl(Of NumericUpDown)(f, "NumericUpDown16").Value = 900
                                                               End Sub, New List(Of String))
        Assert.Equal(DialogResult.Yes, result)
        Dim moved = xmlDoc.SelectSingleNode("Curve/LevelCurve/CurveNode")
        Assert.Equal("new", moved("Name").InnerText)
        Assert.Equal("(7,900)", moved("Point").ChildNodes(7).InnerText)
        Assert.Equal(900, selectCurve.PointXY(7).Y)
        ' The node is moved, not copied: TempCurve is left without a CurveNode.
        Assert.Null(xmlDoc.SelectSingleNode("Curve/TempCurve/CurveNode"))
    End Sub
End Class
