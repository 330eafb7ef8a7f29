Public Class Frm_SelectStyle
    ''' <summary>
    ''' Holds the chosen index 0 to 4, matching radio buttons and picture boxes 1 to 5. Callers set
    ''' it before showing the form to preselect a choice, then read it back after OK.
    ''' </summary>
    Public icoId As Integer '选中的图标
    Public selImage As Image
    '点击确定按钮 返回
    Private Sub UiSymbolButton3_Click(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click
        If UiRadioButton1.Checked Then
            icoId = 0
            ' Stores the picture box's Image object itself, so the caller gets the picture on
            ' display.
            selImage = PictureBox1.Image
        ElseIf UiRadioButton2.Checked Then
            icoId = 1
            selImage = PictureBox2.Image
        ElseIf UiRadioButton3.Checked Then
            icoId = 2
            selImage = PictureBox3.Image
        ElseIf UiRadioButton4.Checked Then
            icoId = 3
            selImage = PictureBox4.Image
        ElseIf UiRadioButton5.Checked Then
            icoId = 4
            selImage = PictureBox5.Image
        End If
        ' Setting OK lets a ShowDialog caller tell confirmation apart from the cancel path below.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub UiSymbolButton4_Click(sender As Object, e As EventArgs) Handles UiSymbolButton4.Click
        ' Closes without setting a result; a modal dialog closed this way reports Cancel.
        Me.Close()

    End Sub

    Private Sub Frm_SelectIco_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Linguister()
        ' An icoId outside 0 to 4 leaves every radio button unchecked.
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
        End Select

    End Sub


    ''' <summary>
    ''' Each picture acts as a larger click target for its radio button.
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

    Private Sub Linguister()
        ' Any language other than the two Chinese options falls back to English.
        If Language = _Language.简体中文 Then
            Me.Text = "选择类型"
            UiSymbolButton3.Text = "确定"
            UiSymbolButton4.Text = "取消"
        ElseIf Language = _Language.繁体中文 Then
            Me.Text = "選擇類型"
            UiSymbolButton3.Text = "確定"
            UiSymbolButton4.Text = "取消"
        Else
            Me.Text = "Select Type"
            UiSymbolButton3.Text = "OK"
            UiSymbolButton4.Text = "Cancel"
        End If
    End Sub
End Class
