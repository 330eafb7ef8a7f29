''' <summary>
''' Makes a removable entry whose radio button stays exclusive among sibling entries, and whose
''' first mouse press in UiTextBox1 bounces focus through UiTextBox2 and back.
''' </summary>
Public Class UC_AddBtStrEdit
    Dim firstFlag As Boolean = False
    Private Sub UiRadioButton1_Click(sender As Object, e As EventArgs) Handles UiRadioButton1.Click
        If UiRadioButton1.Checked Then
            ' Every control in Parent is cast to this type, so the parent must hold only these
            ' entries.
            For Each UC As UC_AddBtStrEdit In Parent.Controls
                If UC IsNot Me Then
                    UC.UiRadioButton1.Checked = False
                End If
            Next
        End If
    End Sub

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        Parent.Controls.Remove(Me)
        Me.Dispose()
    End Sub

    Private Sub UiTextBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles UiTextBox1.MouseDown
        ' firstFlag limits the focus bounce to the first press per instance.
        If Not firstFlag Then
            firstFlag = True
            UiTextBox2.Focus()
        End If
    End Sub

    Private Sub UiTextBox2_GotFocus(sender As Object, e As EventArgs) Handles UiTextBox2.GotFocus
        UiTextBox1.Focus()
    End Sub
End Class
