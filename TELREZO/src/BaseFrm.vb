''' <summary>
''' Declares two parameterless methods, ReadValue and WriteValue, for implementing forms.
''' </summary>
Public Interface BaseFrm
    Sub ReadValue()
    Sub WriteValue()
End Interface
