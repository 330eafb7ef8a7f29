' Dialog for entering a curve's name, type and eight (X,Y) points, which it writes into the shared
' xmlDoc. On load, the fields are filled from selectCurve when its CurveNode exists, and otherwise
' are blank with the first type selected. OK rejects an empty name and X values that decrease,
' then builds the XML node. Pressing Enter moves focus from each X box to its Y box, then on to
' the next X.
Imports System.Xml

Public Class frm_AddCurve
    Private numsX() As NumericUpDown
    Private numsY() As NumericUpDown

    Private Sub frm_AddCurve_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The two arrays pair X and Y boxes by index, so numsX(i) and numsY(i) always describe
        ' point i.
        numsX = New NumericUpDown() {NumericUpDown1, NumericUpDown2, NumericUpDown3, NumericUpDown4, _
                                     NumericUpDown5, NumericUpDown6, NumericUpDown7, NumericUpDown8}

        numsY = New NumericUpDown() {NumericUpDown9, NumericUpDown10, NumericUpDown11, NumericUpDown12, _
                                     NumericUpDown13, NumericUpDown14, NumericUpDown15, NumericUpDown16}

        If Language = _Language.简体中文 Then
            ComboBox1.Items.AddRange(CurveType_C)
        ElseIf Language = _Language.繁体中文 Then
            ComboBox1.Items.AddRange(CurveType_TW)
        Else
            ComboBox1.Items.AddRange(CurveType_E)
        End If

        Linguister()

        If selectCurve.CurveNode IsNot Nothing Then
            TextBox1.Text = selectCurve.CurveNameNode.InnerText
            ' The combo items are filled first, so CurveType can be used directly as the list
            ' index.
            ComboBox1.SelectedIndex = selectCurve.CurveType
            For i As Byte = 0 To 7
                numsX(i).Value = selectCurve.PointXY(i).X
                numsY(i).Value = selectCurve.PointXY(i).Y
            Next i
        Else
            TextBox1.Text = ""
            ComboBox1.SelectedIndex = 0
            For i As Byte = 0 To 7
                numsX(i).Value = 0
                numsY(i).Value = 0
            Next i
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.DialogResult = DialogResult.No
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox(Info(info_Text.请输入曲线名称), vbInformation, Info(info_Text.提示))
            Exit Sub
        End If

        ' Starting at 1 compares each X with its predecessor; equal X values pass, and only a
        ' decrease is rejected.
        For i As Byte = 1 To numsX.Length - 1
            If numsX(i).Value < numsX(i - 1).Value Then
                MsgBox(Info(info_Text.该点的坐标不能小于前一个坐标点), vbInformation, Info(info_Text.提示))
                numsX(i).Focus()
                Exit Sub
            End If
        Next i

        Dim cuveNode As XmlNode = xmlDoc.CreateElement("CurveNode")
        Dim NameNode As XmlElement = xmlDoc.CreateElement("Name")
        Dim pointNode As XmlNode = xmlDoc.CreateElement("Point")

        NameNode.InnerText = Trim(TextBox1.Text)
        cuveNode.AppendChild(NameNode)

        For i As Byte = 0 To 7
            Dim xy As XmlElement = xmlDoc.CreateElement("Item")
            ' Convert.ToInt32 rounds any decimal value, and each point is stored as text, e.g.
            ' X=12, Y=30 gives "(12,30)".
            xy.InnerText = "(" & Convert.ToInt32(numsX(i).Value) & "," & Convert.ToInt32(numsY(i).Value) & ")"
            pointNode.AppendChild(xy)
        Next i

        cuveNode.AppendChild(pointNode)

        ' The type index chooses the parent: 0 is temperature, 1 is pressure and 2 is level.
        Select Case ComboBox1.SelectedIndex
            Case 0
                GetNode(xmlDoc, "Curve/TempCurve").AppendChild(cuveNode)
            Case 1
                GetNode(xmlDoc, "Curve/PressCurve").AppendChild(cuveNode)
            Case 2
                GetNode(xmlDoc, "Curve/LevelCurve").AppendChild(cuveNode)
        End Select

        Me.DialogResult = DialogResult.Yes
        Mod_Curve.ifTipSave = True
        Me.Close()
    End Sub


    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click

    End Sub

    Private Sub NumericUpDown1_KeyUp(sender As Object, e As KeyEventArgs) Handles NumericUpDown1.KeyUp, NumericUpDown2.KeyUp, NumericUpDown3.KeyUp, NumericUpDown4.KeyUp, _
        NumericUpDown5.KeyUp, NumericUpDown6.KeyUp, NumericUpDown7.KeyUp, NumericUpDown8.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' The last character of the sender's name gives the point, e.g. "NumericUpDown3" gives
            ' "3", minus 1 is 2, so focus moves to numsY(2). This relies on the X boxes being
            ' numbered with single digits 1 to 8.
            Dim n As Byte = Strings.Right(DirectCast(sender, NumericUpDown).Name, 1) - 1
            numsY(n).Focus()
            numsY(n).Select(0, Len(numsY(n).Value))
        End If
    End Sub

    Private Sub NumericUpDown9_KeyUp(sender As Object, e As KeyEventArgs) Handles NumericUpDown9.KeyUp, NumericUpDown10.KeyUp, NumericUpDown11.KeyUp, NumericUpDown12.KeyUp, _
        NumericUpDown13.KeyUp, NumericUpDown14.KeyUp, NumericUpDown15.KeyUp, NumericUpDown16.KeyUp
        If e.KeyCode = Keys.Enter Then
            Dim nup As NumericUpDown = DirectCast(sender, NumericUpDown)
            ' "NumericUpDown" is 13 characters, so Mid from position 14 yields the number, e.g.
            ' "NumericUpDown12" gives 12, minus 9 is 3, so focus moves to numsX(4).
            Dim num As Byte = Strings.Mid(nup.Name, 14, Len(nup.Name) - 13) - 9
            ' The last Y box (index 7) has no following X box, so Enter there moves nothing.
            If num < 7 Then
                numsX(num + 1).Focus()
                numsX(num + 1).Select(0, Len(numsX(num + 1).Value))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the captions to match the current Language, using the same three-way language test as
    ''' the curve-type list in Load.
    ''' </summary>
    Public Sub Linguister()
        If Language = _Language.简体中文 Then
            Me.Text = "增加曲线"
            Label12.Text = "曲线类型："
            Label1.Text = "曲线名称："
            Button1.Text = "确定"
            Button2.Text = "退出"
        ElseIf Language = _Language.繁体中文 Then
            Me.Text = "增加曲綫"
            Label12.Text = "曲綫類型："
            Label1.Text = "曲綫名稱："
            Button1.Text = "確定"
            Button2.Text = "退出"
        Else
            Me.Text = "Add Curve"
            Label12.Text = "Type:"
            Label1.Text = "Name:"
            Button1.Text = "OK"
            Button2.Text = "Cancel"
        End If
    End Sub


End Class
