''' <summary>
''' Draws one flag cell: id is shown in Label1, status switches the panel's text and fill between a
''' True and a False look, and used sets the panel border color. timeoutValue is read only inside
''' the status setter, so it must be set before status to take effect.
''' </summary>
Public Class UFlag
    Private _id As String
    Public Property id() As String
        Get
            Return _id
        End Get
        Set(value As String)
            _id = value
            Label1.Text = CStr(id)
        End Set
    End Property
    Private _status As Boolean
    Public Property status() As Boolean
        Get
            Return _status
        End Get
        Set(value As Boolean)
            _status = value
            If value Then
                uiPanel1.Text = "True"
                ' A flag that is True and timed out shows red instead of green.
                If timeoutValue = True Then
                    uiPanel1.FillColor = Color.Red
                Else
                    uiPanel1.FillColor = Color.FromArgb(43, 211, 43)
                End If
                Label1.ForeColor = Color.White
                uiPanel1.ForeColor = Color.White
            Else
                uiPanel1.Text = "False"
                ' The False state ignores timeoutValue and clears the fill.
                uiPanel1.FillColor = Color.Transparent
                Label1.ForeColor = Color.Black
                uiPanel1.ForeColor = Color.Black
            End If
        End Set
    End Property
    ''' <summary>
    ''' Changing this field alone does not repaint the panel; assign status again to apply it.
    ''' </summary>
    Public timeoutValue As Boolean = False
    Private _used As Boolean
    Public Property used() As Boolean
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
End Class
