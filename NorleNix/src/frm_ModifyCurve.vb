' Dialog that edits the curve held in selectCurve: on load it fills a name box, a type combo box
' and eight X/Y pairs of spin boxes from it. On OK it checks that the name is not blank and that
' the X values never decrease, then writes the name and points back into the curve's XML nodes and
' PointXY. If the type changed, it moves the curve node under the matching type element. Pressing
' Enter moves focus from each X box to its Y box, then to the next point's X box.
Imports System.Xml

Public Class frm_ModifyCurve
    ''' <summary>
    ''' Index k of numsX and numsY is point k; the key handlers rely on this order matching the
    ''' number in each control's name.
    ''' </summary>
    Dim numsX() As NumericUpDown
    Dim numsY() As NumericUpDown

    Private Sub frm_ModifyCurve_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        numsX = {NumericUpDown1, NumericUpDown2, NumericUpDown3, NumericUpDown4, NumericUpDown5, NumericUpDown6, NumericUpDown7, NumericUpDown8}
        numsY = {NumericUpDown9, NumericUpDown10, NumericUpDown11, NumericUpDown12, NumericUpDown13, NumericUpDown14, NumericUpDown15, NumericUpDown16}

        '曲线类型
        If Language = _Language.简体中文 Then
            ComboBox1.Items.AddRange(CurveType_C)
        ElseIf Language = _Language.繁体中文 Then
            ComboBox1.Items.AddRange(CurveType_TW)
        Else
            ComboBox1.Items.AddRange(CurveType_E)
        End If

        Linguister()

        TextBox1.Text = selectCurve.CurveNameNode.InnerText
        ' The combo box items must be in the same order as the type numbers 0, 1 and 2 that
        ' Button1_Click maps to the Temp, Press and Level parent nodes.
        ComboBox1.SelectedIndex = selectCurve.CurveType
        Dim ir As Byte = 0
        For ir = 0 To 7
            numsX(ir).Value = selectCurve.PointXY(ir).X
            numsY(ir).Value = selectCurve.PointXY(ir).Y
        Next

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Cancel returns No without writing anything.
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox(Info(info_Text.请输入曲线名称), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If

        Dim i As Byte
        ' Each X is compared with the one before it, so equal X values pass: for 10, 20, 15 the
        ' check fails at index 2 and focus goes to the third X box.
        For i = 1 To numsX.Length - 1
            If numsX(i).Value < numsX(i - 1).Value Then
                MsgBox(Info(info_Text.该点的坐标不能小于前一个坐标点), MsgBoxStyle.Information, Info(info_Text.提示))
                numsX(i).Focus()
                Exit Sub
            End If
        Next

        ' Nothing is written until every check has passed, so a rejected OK leaves the document
        ' unchanged.
        selectCurve.CurveNameNode.InnerText = Trim(TextBox1.Text)

        i = 0
        ' Child point nodes are paired with the spin boxes in document order, and the loop stops
        ' after eight.
        For Each orgnexnode As XmlNode In selectCurve.CurvePointNode.ChildNodes
            If i > numsX.Length - 1 Then Exit For
            ' Convert.ToInt32 on a Decimal rounds to the nearest whole number, with ties going to
            ' the even number, before the value is stored as "(x,y)".
            orgnexnode.InnerText = "(" & Convert.ToInt32(numsX(i).Value) & "," & Convert.ToInt32(numsY(i).Value) & ")"
            selectCurve.PointXY(i).X = Convert.ToInt32(numsX(i).Value)
            selectCurve.PointXY(i).Y = Convert.ToInt32(numsY(i).Value)
            i += 1
        Next

        If selectCurve.CurveType <> ComboBox1.SelectedIndex Then
            ' The node is detached from its current type parent before it is appended under the
            ' new one.
            selectCurve.CurveTypeNode.RemoveChild(selectCurve.CurveNode)
            Select Case ComboBox1.SelectedIndex
                Case 0
                    GetNode(xmlDoc, "Curve/TempCurve").AppendChild(selectCurve.CurveNode)
                Case 1
                    GetNode(xmlDoc, "Curve/PressCurve").AppendChild(selectCurve.CurveNode)
                Case 2
                    GetNode(xmlDoc, "Curve/LevelCurve").AppendChild(selectCurve.CurveNode)
            End Select
        End If

        Me.DialogResult = Windows.Forms.DialogResult.Yes
        ' Marks the document as having unsaved changes.
        ifTipSave = True
        Me.Close()
    End Sub

    Private Sub NumericUpDown1_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown1.KeyUp, NumericUpDown2.KeyUp, NumericUpDown3.KeyUp, NumericUpDown4.KeyUp, NumericUpDown5.KeyUp, NumericUpDown6.KeyUp, NumericUpDown7.KeyUp, NumericUpDown8.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Only the last character of the name is read, for example "NumericUpDown3" gives 3 -
            ' 1 = 2, which works because the X boxes are numbered 1 to 8.
            Dim i As Byte = Strings.Right(CType(sender, NumericUpDown).Name, 1) - 1
            numsY(i).Focus()
            ' Highlights the value so that typing replaces it.
            numsY(i).Select(0, Len(numsY(i).Value))
        End If

    End Sub

    Private Sub NumericUpDown9_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown9.KeyUp, NumericUpDown10.KeyUp, NumericUpDown11.KeyUp, NumericUpDown12.KeyUp, NumericUpDown13.KeyUp, NumericUpDown14.KeyUp, NumericUpDown15.KeyUp, NumericUpDown16.KeyUp
        If e.KeyCode = Keys.Enter Then
            Dim control As NumericUpDown = CType(sender, NumericUpDown)
            ' The number starts at character 14, after the 13-character prefix, so
            ' "NumericUpDown12" gives 12 - 9 = 3 and focus moves to numsX(4).
            Dim i As Byte = Mid(control.Name, 14, Len(control.Name) - 13) - 9
            ' The last Y box, index 7, has no following X box, so focus stays where it is.
            If i < 7 Then
                numsX(i + 1).Focus()
                numsX(i + 1).Select(0, Len(numsX(i + 1).Value))
            End If
        End If
    End Sub

    ''' <summary>
    ''' 语言包
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Linguister()
        If Language = _Language.简体中文 Then
            Me.Text = "修改曲线"
            Label12.Text = "曲线类型："
            Label1.Text = "曲线名称："
            Button1.Text = "确定"
            Button2.Text = "退出"
        ElseIf Language = _Language.繁体中文 Then
            Me.Text = "修改曲綫"
            Label12.Text = "曲綫類型："
            Label1.Text = "曲綫名稱："
            Button1.Text = "確定"
            Button2.Text = "退出"
        Else
            Me.Text = "Edit Curve"
            Label12.Text = "Type:"
            Label1.Text = "Name:"
            Button1.Text = "OK"
            Button2.Text = "Cancel"
        End If
    End Sub

End Class
