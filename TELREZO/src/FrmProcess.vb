''' <summary>
''' Declares a form class that adds no code of its own here.
''' </summary>
Public Class FrmProcess

End Class
