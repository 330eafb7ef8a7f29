''' <summary>
''' Shows a named string value in two labels, title in Label1 and value in Label2, each copied in
''' its setter right after the backing field is stored. The used flag changes only the panel border:
''' green when True and light blue when False.
''' </summary>
Public Class UVar
    Public Property title As String
        Get
            Return _title
        End Get
        Set(value As String)
            _title = value
            Label1.Text = title
        End Set
    End Property
    Public Property value As String
        Get
            Return _value
        End Get
        Set(value As String)
            _value = value
            Label2.Text = value
        End Set
    End Property
    Public Property used As Boolean
        Get
            Return _used
        End Get
        Set(value As Boolean)
            _used = value
            If value Then
                uiPanel1.RectColor = Color.FromArgb(43, 211, 43)
            Else
                uiPanel1.RectColor = Color.FromArgb(158, 235, 255)
            End If
        End Set
    End Property
    Private _title As String
    Private _value As String
    Private _used As Boolean
    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter, Label2.MouseEnter
    End Sub
End Class
