''' <summary>
''' A modal dialog that lets the user pick one of twelve icons and hands back both an index and the
''' matching picture. The caller sets icoId before showing the form, and Load checks the radio
''' button for that index. Clicking a picture box checks its radio button, so a picture and its
''' button act as one choice. On OK, the checked button decides which index and picture box image
''' are written to icoId and selImage before the form closes with an OK result. Cancel closes
''' without touching either field.
''' </summary>
Public Class Frm_SelectIco
    ''' <summary>
    ''' 图标选择(0-11)
    ''' </summary>
    Public icoId As Integer
    ''' <summary>
    ''' 选择的图片
    ''' </summary>
    Public selImage As Image

    ''' <summary>
    ''' 点击确定按钮
    ''' </summary>
    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        ' Buttons are tested in order 1 to 12 and button N gives index N-1. For example,
        ' UiRadioButton5 sets icoId to 4 and takes PictureBox5's image. If no button is checked,
        ' neither field changes, yet the dialog still returns OK with the earlier values.
        If UiRadioButton1.Checked Then
            '光伏
            icoId = 0
            ' The returned image comes straight from the picture box for the same index, so
            ' picture boxes and radio buttons must stay paired one to one.
            selImage = PictureBox1.Image
        ElseIf UiRadioButton2.Checked Then
            '发电机
            icoId = 1
            selImage = PictureBox2.Image
        ElseIf UiRadioButton3.Checked Then
            '市电
            icoId = 2
            selImage = PictureBox3.Image
        ElseIf UiRadioButton4.Checked Then
            '天气温度
            icoId = 3
            selImage = PictureBox4.Image
        ElseIf UiRadioButton5.Checked Then
            '负载
            icoId = 4
            selImage = PictureBox5.Image
        ElseIf UiRadioButton6.Checked Then
            'PCS
            icoId = 5
            selImage = PictureBox6.Image
        ElseIf UiRadioButton7.Checked Then
            '节能
            icoId = 6
            selImage = PictureBox7.Image
        ElseIf UiRadioButton8.Checked Then
            '蓄电池信息
            icoId = 7
            selImage = PictureBox8.Image
        ElseIf UiRadioButton9.Checked Then
            '小汽车
            icoId = 8
            selImage = PictureBox9.Image
        ElseIf UiRadioButton10.Checked Then
            'CO2
            icoId = 9
            selImage = PictureBox10.Image
        ElseIf UiRadioButton11.Checked Then
            '省钱
            icoId = 10
            selImage = PictureBox11.Image
        ElseIf UiRadioButton12.Checked Then
            '充电
            icoId = 11
            selImage = PictureBox12.Image
        End If
        ' Setting DialogResult before closing makes ShowDialog report OK, so the caller knows
        ' icoId and selImage were just set.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' 点击取消按钮
    ''' </summary>
    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        ' No DialogResult is set here, so a modal ShowDialog reports Cancel and both fields keep
        ' whatever the caller put in them.
        Me.Close()
    End Sub

    Private Sub Frm_SelectIco_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Captions are applied first so the form opens in the current language.
        Linguister()
        ' This is the reverse of the OK mapping, so index 3 checks UiRadioButton4. A value outside
        ' 0 to 11 matches no Case, and no button is checked here. An icoId left at its default of
        ' 0 preselects the first icon.
        Select Case icoId
            Case 0
                UiRadioButton1.Checked = True
            Case 1
                UiRadioButton2.Checked = True
            Case 2
                UiRadioButton3.Checked = True
            Case 3
                UiRadioButton4.Checked = True
            Case 4
                UiRadioButton5.Checked = True
            Case 5
                UiRadioButton6.Checked = True
            Case 6
                UiRadioButton7.Checked = True
            Case 7
                UiRadioButton8.Checked = True
            Case 8
                UiRadioButton9.Checked = True
            Case 9
                UiRadioButton10.Checked = True
            Case 10
                UiRadioButton11.Checked = True
            Case 11
                UiRadioButton12.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Each picture box only checks its paired button; OK still reads the buttons, not the clicked
    ''' picture.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        UiRadioButton1.Checked = True
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        UiRadioButton2.Checked = True
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        UiRadioButton3.Checked = True
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        UiRadioButton4.Checked = True
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        UiRadioButton5.Checked = True
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        UiRadioButton6.Checked = True
    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        UiRadioButton7.Checked = True
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        UiRadioButton8.Checked = True
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        UiRadioButton9.Checked = True
    End Sub

    Private Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles PictureBox10.Click
        UiRadioButton10.Checked = True
    End Sub

    Private Sub PictureBox11_Click(sender As Object, e As EventArgs) Handles PictureBox11.Click
        UiRadioButton11.Checked = True
    End Sub

    ''' <summary>
    ''' 界面多语言
    ''' </summary>
    Private Sub Linguister()
        ' Only the two Chinese settings get their own captions; any other language value falls
        ' through to English.
        If Mod_Language.Language = Mod_Language._Language.简体中文 Then
            Me.Text = "选择图标"
            Me.UiSymbolButton3.Text = "确定"
            Me.UiSymbolButton4.Text = "取消"
        ElseIf Mod_Language.Language = Mod_Language._Language.繁体中文 Then
            Me.Text = "選擇圖標"
            Me.UiSymbolButton3.Text = "確定"
            Me.UiSymbolButton4.Text = "取消"
        Else
            Me.Text = "Select icon"
            Me.UiSymbolButton3.Text = "OK"
            Me.UiSymbolButton4.Text = "Cancel"
        End If
    End Sub
    ''' <summary>
    ''' 选择充电图标
    ''' </summary>
    Private Sub PictureBox12_Click(sender As Object, e As EventArgs) Handles PictureBox12.Click
        ' This keeps the same picture-to-button pairing for the last icon, index 11.
        UiRadioButton12.Checked = True
    End Sub
End Class
