''' <summary>
''' A user control for editing one colour entry: a name, a colour swatch and an alpha value. The
''' alpha is kept in step between an integer up-down and a track bar. The swatch's back colour
''' combines that alpha with the colour dialog's colour. Deleting removes the control from its
''' parent, then asks the owning form to renumber, so frmColorSet must be set beforehand.
''' </summary>
Public Class UC_ColorSet
    Public id As Integer
    Public frmColorSet As Frm_ColorSet

    Private Sub UiTextBox1_TextChanged(sender As Object, e As EventArgs) Handles UiTextBox1.TextChanged

        UiTitlePanel1.Text = UiTextBox1.Text
    End Sub

    Private Sub UC_Device_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UiTextBox0.Focus()
        UiSymbolButton3.Top = 0
        Linguister()
    End Sub

    Private Sub UiSymbolButton3_Click_1(sender As Object, e As EventArgs) Handles UiSymbolButton3.Click

        If MsgBox(GetLangString(enum_LangStr.确定删除吗), MsgBoxStyle.Information + MsgBoxStyle.OkCancel, GetLangString(enum_LangStr.提示)) = vbOK Then
            ' Removal comes first, so SetColorID runs after this entry has left its parent's
            ' controls.
            Me.Parent.Controls.Remove(Me)
            frmColorSet.SetColorID()
        End If


    End Sub
    Private Sub UiIntegerUpDown1_ValueChanged(ByVal sender As Object, ByVal value As Integer) Handles UiIntegerUpDown1.ValueChanged

        ' The two ValueChanged handlers set each other, so moving either one updates both.
        UiTrackBar1.Value = UiIntegerUpDown1.Value
        ' The up-down value is the alpha channel: FromArgb accepts 0 to 255, and 128 gives a
        ' half-transparent swatch.
        Label1.BackColor = Color.FromArgb(UiIntegerUpDown1.Value, ColorDialog1.Color)
    End Sub

    Private Sub UiTrackBar1_ValueChanged(sender As Object, e As EventArgs) Handles UiTrackBar1.ValueChanged
        UiIntegerUpDown1.Value = UiTrackBar1.Value
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' Only OK takes the dialog's colour; Cancel leaves it as it was (Mono's dialog keeps what it showed).
        Dim before = ColorDialog1.Color
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            Label1.BackColor = Color.FromArgb(UiIntegerUpDown1.Value, ColorDialog1.Color)
        Else
            ColorDialog1.Color = before
        End If
    End Sub
    Private Sub Linguister()

        ' Any language other than the two Chinese ones falls through to English.
        If Language = _Language.简体中文 Then

            UiLabel1.Text = "名称"
            UiLabel2.Text = "颜色"
            UiLabel3.Text = "透明度"

        ElseIf Language = _Language.繁体中文 Then
            UiLabel1.Text = "名稱"
            UiLabel2.Text = "顏色"
            UiLabel3.Text = "透明度"

        Else
            UiLabel1.Text = "Name"
            UiLabel2.Text = "Color"
            UiLabel3.Text = "Transparency"

        End If


    End Sub

End Class
