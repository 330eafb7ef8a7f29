''' <summary>
''' A removable control: its button detaches it from its parent and disposes it, and loading copies
''' the form's back color.
''' </summary>
Public Class UC_VarSelectDel

    Private Sub UiSymbolButton2_Click(sender As Object, e As EventArgs) Handles UiSymbolButton2.Click
        Parent.Controls.Remove(Me)
        Me.Dispose()
    End Sub

    Private Sub UC_VarSelectDel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = Parent.FindForm.BackColor
    End Sub
End Class
