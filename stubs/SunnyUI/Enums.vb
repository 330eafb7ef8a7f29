' Stand-in for the Sunny.UI library (not served by any registry here): the enums and the
' static helpers that TELREZO uses, written from TELREZO's own callers.

Public Enum UIStyle
    Custom = 0
    Blue = 1
    Green = 2
    Orange = 3
    Red = 4
    Gray = 5
    Purple = 6
    LayuiGreen = 7
    LayuiRed = 8
    LayuiOrange = 9
    DarkBlue = 101
    Black = 102
    Colorful = 999
End Enum

<Flags>
Public Enum UICornerRadiusSides
    None = 0
    LeftTop = 1
    RightTop = 2
    RightBottom = 4
    LeftBottom = 8
End Enum

Public Enum UILineDashStyle
    Solid = 0
    Dash = 1
    Dot = 2
    DashDot = 3
    DashDotDot = 4
    Custom = 5
    None = 6
End Enum

Public Enum UIDropDownStyle
    DropDown = 0
    DropDownList = 1
End Enum

Public Enum UIMenuStyle
    Custom = 0
    Black = 1
    White = 2
End Enum

''' <summary>Style list and numeric value of a style.</summary>
Public NotInheritable Class UIStyles
    Public Shared ReadOnly Property PopularStyles As List(Of UIStyle)
        Get
            Dim lst As New List(Of UIStyle)
            For Each s As UIStyle In [Enum].GetValues(GetType(UIStyle))
                If s >= UIStyle.Blue AndAlso s < UIStyle.Colorful Then lst.Add(s)
            Next
            Return lst
        End Get
    End Property

    Public Shared Function Value(style As UIStyle) As Integer
        Return CInt(style)
    End Function

    ''' <summary>The one main colour of a style (the stand-in's own choice); Custom and Colorful keep blue.</summary>
    Friend Shared Function MainColor(style As UIStyle) As Color
        Select Case style
            Case UIStyle.Green : Return Color.SeaGreen
            Case UIStyle.Orange : Return Color.DarkOrange
            Case UIStyle.Red : Return Color.IndianRed
            Case UIStyle.Gray : Return Color.Gray
            Case UIStyle.Purple : Return Color.MediumPurple
            Case UIStyle.LayuiGreen : Return Color.Teal
            Case UIStyle.LayuiRed : Return Color.OrangeRed
            Case UIStyle.LayuiOrange : Return Color.Goldenrod
            Case UIStyle.DarkBlue : Return Color.MidnightBlue
            Case UIStyle.Black : Return Color.FromArgb(48, 48, 48)
            Case Else : Return Color.FromArgb(80, 160, 255)
        End Select
    End Function
End Class

Public NotInheritable Class EnumEx
    Public Shared Function DisplayText(value As [Enum]) As String
        Return value.ToString()
    End Function
End Class

Public NotInheritable Class StringEx
    ''' <summary>Splits on a separator string and keeps empty fields.</summary>
    Public Shared Function Split(str As String, separator As String) As String()
        Return str.Split(New String() {separator}, StringSplitOptions.None)
    End Function
End Class

''' <summary>Process-wide texts for dialog buttons and weekday names.</summary>
Public NotInheritable Class UILocalize
    Public Shared OK As String = "OK"
    Public Shared Cancel As String = "Cancel"
    Public Shared Monday As String = "Mon"
    Public Shared Tuesday As String = "Tue"
    Public Shared Wednesday As String = "Wed"
    Public Shared Thursday As String = "Thu"
    Public Shared Friday As String = "Fri"
    Public Shared Saturday As String = "Sat"
    Public Shared Sunday As String = "Sun"
End Class

''' <summary>Item of a navigation menu click; the program uses no member of it.</summary>
Public Class NavMenuItem
End Class

''' <summary>Manages the colour style of the program's forms: the title bands of their cards take its main colour.</summary>
Public Class UIStyleManager
    Inherits Component
    Private _style As UIStyle = UIStyle.Blue

    Public Property Style As UIStyle
        Get
            Return _style
        End Get
        Set(v As UIStyle)
            _style = v
            For Each f As Form In Application.OpenForms
                ApplyTo(f)
            Next
        End Set
    End Property

    Private Sub ApplyTo(c As Control)
        For Each child As Control In c.Controls
            If TypeOf child Is UITitlePanel Then CType(child, UITitlePanel).SetStyle(_style)
            ApplyTo(child)
        Next
    End Sub

    Public Sub New()
    End Sub

    Public Sub New(container As IContainer)
        container?.Add(Me)
    End Sub
End Class

Namespace Win32
    ''' <summary>The namespace is imported by the program; no member of it is used.</summary>
    Public NotInheritable Class User
    End Class
End Namespace
