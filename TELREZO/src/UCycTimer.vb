''' <summary>
''' Shows one cycle timer's title, target, pulse and progress strings in four labels, and signals
''' two flags through panel colors. Each string setter stores the text in its backing field and
''' copies it straight to a fixed label, so each label shows the last text assigned. The used flag
''' sets only the panel border. The value flag sets the panel fill and the text color of all four
''' labels, so the two flags combine independently.
''' </summary>
Public Class UCycTimer
    Public Property title As String
        Get
            Return _title
        End Get
        Set(value As String)
            _title = value
            Label1.Text = title
        End Set
    End Property
    Public Property progress As String
        Get
            Return _progress
        End Get
        Set(value As String)
            _progress = value
            Label4.Text = value
        End Set
    End Property
    Public Property target As String
        Get
            Return _target
        End Get
        Set(value As String)
            _target = value
            Label2.Text = value
        End Set
    End Property
    Public Property pulse As String
        Get
            Return _pulse
        End Get
        Set(value As String)
            _pulse = value
            Label3.Text = value
        End Set
    End Property
    Public Property used As Boolean
        Get
            Return _used
        End Get
        Set(value As Boolean)
            _used = value
            ' True gives a green border and False a light blue one; the fill is left to the value
            ' property.
            If value Then
                uiPanel1.RectColor = Color.FromArgb(43, 211, 43)
            Else
                uiPanel1.RectColor = Color.FromArgb(158, 235, 255)
            End If
        End Set
    End Property
    Public Property value As Boolean
        Get
            Return _value
        End Get
        Set(value As Boolean)
            _value = value
            ' Inside this setter, value is the parameter, not the property; each branch sets all
            ' four labels, so switching back and forth never leaves a label in the other color.
            If value Then
                uiPanel1.FillColor = Color.FromArgb(43, 211, 43)
                Label1.ForeColor = Color.White
                Label2.ForeColor = Color.White
                Label3.ForeColor = Color.White
                Label4.ForeColor = Color.White
            Else
                uiPanel1.FillColor = Color.Transparent
                Label1.ForeColor = Color.Black
                Label2.ForeColor = Color.Black
                Label3.ForeColor = Color.Black
                Label4.ForeColor = Color.Black
            End If
        End Set
    End Property
    Private _title As String
    Private _progress As String
    Private _target As String
    Private _pulse As String
    Private _used As Boolean
    Private _value As Boolean
    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter, Label2.MouseEnter, Label3.MouseEnter, Label4.MouseEnter
    End Sub
End Class
