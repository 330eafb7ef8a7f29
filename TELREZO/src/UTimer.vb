''' <summary>
''' Shows one timer's title, target and progress strings in three labels, and signals two flags
''' through panel colors. Each string setter stores its backing field and copies the text to a fixed
''' label: title to Label1, target to Label2 and progress to Label3. The used flag sets only the
''' panel border. The value flag sets the fill and the three label text colors, so the two flags can
''' be set in any order without overwriting each other.
''' </summary>
Public Class UTimer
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
            Label3.Text = value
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
    Public Property value As Boolean
        Get
            Return _value
        End Get
        Set(value As Boolean)
            _value = value
            If value Then
                uiPanel1.FillColor = Color.FromArgb(43, 211, 43)
                Label1.ForeColor = Color.White
                Label2.ForeColor = Color.White
                Label3.ForeColor = Color.White
            Else
                uiPanel1.FillColor = Color.Transparent
                Label1.ForeColor = Color.Black
                Label2.ForeColor = Color.Black
                Label3.ForeColor = Color.Black
            End If
        End Set
    End Property
    Private _title As String
    Private _progress As String
    Private _target As String
    Private _used As Boolean
    Private _value As Boolean
    ''' <summary>
    ''' This hover handler is shared by all three labels, and its body is empty, so hovering changes
    ''' nothing here.
    ''' </summary>
    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter, Label2.MouseEnter, Label3.MouseEnter
    End Sub
End Class
