' Stand-in for the Sunny.UI library (not served by any registry here): the controls TELREZO uses,
' each built on the Windows Forms control it stands for. Radius, symbols, zoom and most colours are
' plain properties that change nothing; a panel's border and a card's title band are drawn.

Public Class UISymbolButton
    Inherits Button
    Public Property FillColor As Color
    Public Property FillColor2 As Color
    Public Property FillHoverColor As Color
    Public Property FillPressColor As Color
    Public Property FillSelectedColor As Color
    Public Property ForeHoverColor As Color
    Public Property Radius As Integer
    Public Property RadiusSides As UICornerRadiusSides
    Public Property RectColor As Color
    Public Property RectHoverColor As Color
    Public Property RectPressColor As Color
    Public Property RectSelectedColor As Color
    Public Property RectSides As ToolStripStatusLabelBorderSides
    Public Property Style As UIStyle
    Public Property StyleCustomMode As Boolean
    Public Property Symbol As Integer
    Public Property SymbolColor As Color
    Public Property SymbolHoverColor As Color
    Public Property SymbolOffset As Point
    Public Property SymbolSize As Integer
    Public Property TipsFont As Font
    Public Property ZoomScaleRect As Rectangle

    ''' <summary>
    ''' The room Sunny.UI keeps for the symbol. The stand-in draws no symbol, so this is not the
    ''' button's layout padding: the caption keeps the whole button (Mono draws none in too little room).
    ''' </summary>
    Public Shadows Property Padding As Padding
End Class

Public Class UILabel
    Inherits Label
    Public Property Style As UIStyle
    Public Property ZoomScaleRect As Rectangle

    ' Mono's Label draws nothing when its text is taller than the label; the text is then drawn
    ' here, unclipped, where TextAlign puts it.
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        If TextRenderer.MeasureText(Text, Font).Height <= Height Then
            MyBase.OnPaint(e)
            Return
        End If
        Dim a = CInt(TextAlign)
        Dim flags = TextFormatFlags.NoClipping Or
            If((a And &H111) <> 0, TextFormatFlags.Left, If((a And &H222) <> 0, TextFormatFlags.HorizontalCenter, TextFormatFlags.Right)) Or
            If(a < &H10, TextFormatFlags.Top, If(a < &H100, TextFormatFlags.VerticalCenter, TextFormatFlags.Bottom))
        TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, flags)
    End Sub
End Class

Public Class UISymbolLabel
    Inherits Label
    Public Property Symbol As Integer
    Public Property SymbolColor As Color
    Public Property ZoomScaleRect As Rectangle
End Class

''' <summary>A line, horizontal or vertical, with an optional text.</summary>
Public Class UILine
    Inherits Control
    Public Enum LineDirection
        Horizontal = 0
        Vertical = 1
    End Enum
    Public Property Direction As LineDirection
    Public Property FillColor As Color
    Public Property LineColor As Color = Color.FromArgb(80, 160, 255)
    Public Property LineDashStyle As UILineDashStyle
    Public Property Style As UIStyle
    Public Property StyleCustomMode As Boolean
    Public Property ZoomScaleRect As Rectangle

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        ' Any style other than None is drawn here as a solid one-pixel line, so Dash or Dot look
        ' the same as Solid; Sunny.UI draws the pattern the style names.
        If LineDashStyle = UILineDashStyle.None Then Return
        Using p As New Pen(LineColor)
            If Direction = LineDirection.Vertical Then
                e.Graphics.DrawLine(p, Width \ 2, 0, Width \ 2, Height)
            Else
                e.Graphics.DrawLine(p, 0, Height \ 2, Width, Height \ 2)
            End If
        End Using
        If Text <> "" AndAlso Direction = LineDirection.Horizontal Then
            Dim sz = e.Graphics.MeasureString(Text, Font)
            Dim r As New RectangleF((Width - sz.Width) / 2, (Height - sz.Height) / 2, sz.Width, sz.Height)
            e.Graphics.FillRectangle(New SolidBrush(BackColor), r)
            e.Graphics.DrawString(Text, Font, New SolidBrush(ForeColor), r.Location)
        End If
    End Sub
End Class

Public Class UITextBox
    Inherits TextBox
    Public Enum UIEditType
        [String] = 0
        [Integer] = 1
        [Double] = 2
    End Enum
    ''' <summary>Integer and Double let only numbers be typed.</summary>
    Public Property Type As UIEditType
    ''' <summary>
    ''' DoubleValue and IntValue are plain values here, not tied to Text, so setting one does not
    ''' change what the box shows and typing does not change them; in Sunny.UI they read and write
    ''' the text as a number.
    ''' </summary>
    Public Property DoubleValue As Double
    Public Property IntValue As Integer
    ''' <summary>
    ''' The limits are only stored here: neither typed text nor the values are held to Minimum or
    ''' Maximum, which Sunny.UI applies when they are enabled.
    ''' </summary>
    Public Property HasMaximum As Boolean
    Public Property HasMinimum As Boolean
    Public Property Maximum As Double
    Public Property MaximumEnabled As Boolean
    Public Property Minimum As Double
    Public Property MinimumEnabled As Boolean
    Public Property DecimalPlaces As Integer
    Public Property ButtonFillColor As Color
    Public Property ButtonFillHoverColor As Color
    Public Property ButtonFillPressColor As Color
    Public Property ButtonRectColor As Color
    Public Property ButtonRectHoverColor As Color
    Public Property ButtonRectPressColor As Color
    Public Property ButtonSymbol As Integer
    Public Property ButtonSymbolSize As Integer
    Public Property ButtonWidth As Integer
    Public Property FillColor As Color
    Public Property FillColor2 As Color
    Public Property RadiusSides As UICornerRadiusSides
    Public Property RectColor As Color
    Public Property RectSides As ToolStripStatusLabelBorderSides
    Public Property ScrollBarColor As Color
    Public Property ShowScrollBar As Boolean
    Public Property ShowText As Boolean
    Public Property Style As UIStyle
    Public Property Symbol As Integer
    Public Property SymbolColor As Color
    Public Property TextAlignment As ContentAlignment
    ''' <summary>
    ''' The watermark is stored but never drawn here; Sunny.UI shows it in an empty box.
    ''' </summary>
    Public Property Watermark As String
    Public Property ZoomScaleRect As Rectangle

    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        If Type <> UIEditType.String AndAlso Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) AndAlso
           Not (e.KeyChar = "-"c OrElse (Type = UIEditType.Double AndAlso e.KeyChar = "."c)) Then e.Handled = True
        MyBase.OnKeyPress(e)
    End Sub
End Class

''' <summary>A text box for an IPv4 address.</summary>
Public Class UIIPTextBox
    Inherits TextBox
    Public Property FillColor2 As Color
    Public Property RectColor As Color
    Public Property ShowText As Boolean
    Public Property Style As UIStyle
    Public Property TextAlignment As ContentAlignment
    Public Property ZoomScaleRect As Rectangle

    Public Property Value As System.Net.IPAddress
        Get
            Dim ip As System.Net.IPAddress = Nothing
            Return If(System.Net.IPAddress.TryParse(Text, ip), ip, Nothing)
        End Get
        Set(v As System.Net.IPAddress)
            If v IsNot Nothing Then Text = v.ToString()
        End Set
    End Property
End Class

Public Class UIComboBox
    Inherits ComboBox
    Public Property FillColor As Color
    Public Property FillColor2 As Color
    Public Property ItemHoverColor As Color
    Public Property ItemRectColor As Color
    Public Property ItemSelectBackColor As Color
    Public Property ItemSelectForeColor As Color
    Public Property RectColor As Color
    Public Property Style As UIStyle
    Public Property TextAlignment As ContentAlignment
    Public Property Watermark As String
    Public Property ZoomScaleRect As Rectangle

    Public Shadows Property DropDownStyle As UIDropDownStyle
        Get
            Return If(MyBase.DropDownStyle = ComboBoxStyle.DropDownList, UIDropDownStyle.DropDownList, UIDropDownStyle.DropDown)
        End Get
        Set(v As UIDropDownStyle)
            MyBase.DropDownStyle = If(v = UIDropDownStyle.DropDownList, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
        End Set
    End Property
End Class

''' <summary>An integer up-down box; ValueChanged comes with the new value, only on a real change.</summary>
Public Class UIIntegerUpDown
    Inherits NumericUpDown
    Public Shadows Event ValueChanged(sender As Object, value As Integer)
    Public Property HasMaximum As Boolean
    Public Property HasMinimum As Boolean
    Public Property MaximumEnabled As Boolean
    Public Property MinimumEnabled As Boolean
    Public Property FillColor As Color
    Public Property FillColor2 As Color
    Public Property RectColor As Color
    Public Property ShowText As Boolean
    Public Property Style As UIStyle
    Public Property TextAlignment As ContentAlignment
    Public Property ZoomScaleRect As Rectangle

    Public Sub New()
        MyBase.Maximum = Integer.MaxValue
        MyBase.Minimum = Integer.MinValue
    End Sub

    Public Shadows Property Value As Integer
        Get
            Return CInt(MyBase.Value)
        End Get
        Set(v As Integer)
            MyBase.Value = Math.Min(Math.Max(CDec(v), MyBase.Minimum), MyBase.Maximum)
        End Set
    End Property

    Public Shadows Property Maximum As Integer
        Get
            Return CInt(MyBase.Maximum)
        End Get
        Set(v As Integer)
            MyBase.Maximum = v
        End Set
    End Property

    Public Shadows Property Minimum As Integer
        Get
            Return CInt(MyBase.Minimum)
        End Get
        Set(v As Integer)
            MyBase.Minimum = v
        End Set
    End Property

    Protected Overrides Sub OnValueChanged(e As EventArgs)
        MyBase.OnValueChanged(e)
        RaiseEvent ValueChanged(Me, Value)
    End Sub
End Class

''' <summary>An on/off switch; a click toggles Active.</summary>
Public Class UISwitch
    Inherits CheckBox
    Public Shadows Event ValueChanged(sender As Object, value As Boolean)
    Private _activeText As String = "Open", _inActiveText As String = "Close"
    Public Property Style As UIStyle
    Public Property StyleCustomMode As Boolean
    Public Property ZoomScaleRect As Rectangle

    Public Sub New()
        Appearance = Appearance.Button
        TextAlign = ContentAlignment.MiddleCenter
        MyBase.Text = _inActiveText
    End Sub

    Public Property Active As Boolean
        Get
            Return Checked
        End Get
        Set(v As Boolean)
            Checked = v
        End Set
    End Property

    Public Property ActiveText As String
        Get
            Return _activeText
        End Get
        Set(v As String)
            _activeText = v
            ShowState()
        End Set
    End Property

    Public Property InActiveText As String
        Get
            Return _inActiveText
        End Get
        Set(v As String)
            _inActiveText = v
            ShowState()
        End Set
    End Property

    ' The designer sets Text; the switch shows its state text instead.
    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(v As String)
        End Set
    End Property

    Private Sub ShowState()
        MyBase.Text = If(Checked, _activeText, _inActiveText)
    End Sub

    Protected Overrides Sub OnCheckedChanged(e As EventArgs)
        MyBase.OnCheckedChanged(e)
        ShowState()
        RaiseEvent ValueChanged(Me, Checked)
    End Sub
End Class

Public Class UICheckBox
    Inherits CheckBox
    Public Property CheckBoxColor As Color
    Public Property Style As UIStyle
    Public Property ZoomScaleRect As Rectangle
End Class

Public Class UIRadioButton
    Inherits RadioButton
    Public Property RadioButtonColor As Color
    Public Property Style As UIStyle
    Public Property ZoomScaleRect As Rectangle
End Class

Public Class UITrackBar
    Inherits TrackBar
    Public Property Style As UIStyle
    Public Property ZoomScaleRect As Rectangle

    Public Sub New()
        Maximum = 100
    End Sub

    ''' <summary>Kept inside Minimum..Maximum rather than refused, as a drawn slider does.</summary>
    Public Shadows Property Value As Integer
        Get
            Return MyBase.Value
        End Get
        Set(v As Integer)
            MyBase.Value = Math.Min(Math.Max(v, Minimum), Maximum)
        End Set
    End Property
End Class

''' <summary>A date picker whose Text accepts any date text.</summary>
Public Class UIDatePicker
    Inherits DateTimePicker
    Public Property FillColor As Color
    Public Property MaxLength As Integer
    Public Property SymbolDropDown As Integer
    Public Property SymbolNormal As Integer
    Public Property TextAlignment As ContentAlignment
    Public Property Watermark As String
    Public Property ZoomScaleRect As Rectangle

    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(v As String)
            Dim d As Date
            If Date.TryParse(v, d) Then Value = d
        End Set
    End Property
End Class

''' <summary>A time picker whose Text accepts any time text.</summary>
Public Class UITimePicker
    Inherits DateTimePicker
    Public Property FillColor As Color
    Public Property MaxLength As Integer
    Public Property SymbolDropDown As Integer
    Public Property SymbolNormal As Integer
    Public Property TextAlignment As ContentAlignment
    Public Property Watermark As String
    Public Property ZoomScaleRect As Rectangle

    Public Sub New()
        Format = DateTimePickerFormat.Time
        ShowUpDown = True
    End Sub

    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(v As String)
            Dim d As Date
            If Date.TryParse(v, d) Then Value = d
        End Set
    End Property
End Class

Public Class UIDataGridView
    Inherits DataGridView
    Public Property RectColor As Color
    Public Property ScrollBarBackColor As Color
    Public Property ScrollBarColor As Color
    Public Property ScrollBarRectColor As Color
    Public Property StripeOddColor As Color
    Public Property Style As UIStyle
    Public Property ZoomScaleRect As Rectangle

    ''' <summary>Adds a row with the given cell values and returns its index.</summary>
    Public Function AddRow(ParamArray values() As Object) As Integer
        Return Rows.Add(values)
    End Function

    ''' <summary>Index of the selected row, -1 for none.</summary>
    Public Property SelectedIndex As Integer
        Get
            Return If(CurrentRow Is Nothing, -1, CurrentRow.Index)
        End Get
        Set(v As Integer)
            ClearSelection()
            If v >= 0 AndAlso v < Rows.Count Then Rows(v).Selected = True
        End Set
    End Property
End Class

Public Class UIPanel
    Inherits Panel
    Public Property FillColor2 As Color
    Public Property FillColorGradient As Boolean
    Public Property Radius As Integer
    Public Property RadiusSides As UICornerRadiusSides
    Private _rectColor As Color
    Public Property RectSides As ToolStripStatusLabelBorderSides
    Public Property Style As UIStyle
    Public Property StyleCustomMode As Boolean
    Public Property TextAlignment As ContentAlignment = ContentAlignment.MiddleCenter
    Public Property ZoomScaleRect As Rectangle

    ''' <summary>The fill colour is the panel's background.</summary>
    Public Property FillColor As Color
        Get
            Return BackColor
        End Get
        Set(v As Color)
            BackColor = v
        End Set
    End Property

    <Browsable(True)>
    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(v As String)
            MyBase.Text = v
            Invalidate()
        End Set
    End Property

    ''' <summary>The border colour, drawn round the panel once one is set.</summary>
    Public Property RectColor As Color
        Get
            Return _rectColor
        End Get
        Set(v As Color)
            _rectColor = v
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        ' The text is always drawn centred here, and TextAlignment changes nothing; Sunny.UI
        ' places the panel's text by TextAlignment.
        TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor,
                              TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        If Not _rectColor.IsEmpty Then ControlPaint.DrawBorder(e.Graphics, ClientRectangle, _rectColor, ButtonBorderStyle.Solid)
    End Sub
End Class

''' <summary>A panel with its title painted in the top band.</summary>
Public Class UITitlePanel
    Inherits Panel
    Public Property FillColor As Color
    Public Property FillColor2 As Color
    Public Property RectColor As Color
    Public Property ShowText As Boolean
    Public Property Style As UIStyle
    Public Property TextAlignment As ContentAlignment
    Public Property TitleColor As Color = UIStyles.MainColor(UIStyle.Blue)
    Public Property ZoomScaleRect As Rectangle

    ''' <summary>Takes the style and paints the title band in its main colour.</summary>
    Public Shadows Sub SetStyle(style As UIStyle)
        Me.Style = style
        TitleColor = UIStyles.MainColor(style)
        Invalidate()
    End Sub

    <Browsable(True)>
    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(v As String)
            MyBase.Text = v
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        ' The band's height is taken from Padding.Top here, at least 1 pixel, and the title is
        ' always centred in white; Sunny.UI uses its own title height property for the band.
        Dim band As New Rectangle(0, 0, Width, Math.Max(Padding.Top, 1))
        Using b As New SolidBrush(TitleColor)
            e.Graphics.FillRectangle(b, band)
        End Using
        TextRenderer.DrawText(e.Graphics, Text, Font, band, Color.White,
                              TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub
End Class

Public Class UIGroupBox
    Inherits GroupBox
    Public Property FillColor As Color
    Public Property FillColor2 As Color
    Public Property RectColor As Color
    Public Property Style As UIStyle
    Public Property TextAlignment As ContentAlignment
    Public Property ZoomScaleRect As Rectangle
End Class

''' <summary>A panel whose children live in an inner FlowLayoutPanel.</summary>
Public Class UIFlowLayoutPanel
    Inherits Panel
    Public Property FillColor As Color
    Public Property FillColor2 As Color
    Public Property RectColor As Color
    Public Property RectSides As ToolStripStatusLabelBorderSides
    Public Property ScrollBarColor As Color
    Public Property ShowText As Boolean
    Public Property Style As UIStyle
    Public Property TextAlignment As ContentAlignment
    Public Property ZoomScaleRect As Rectangle

    Public ReadOnly Property FlowLayoutPanel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True}

    Public Sub New()
        Controls.Add(FlowLayoutPanel)
    End Sub

    Public Sub Add(ctrl As Control)
        FlowLayoutPanel.Controls.Add(ctrl)
    End Sub

    Public Sub Clear()
        FlowLayoutPanel.Controls.Clear()
    End Sub

    ' Children that the designer adds go into the inner panel.
    Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
        MyBase.OnControlAdded(e)
        If e.Control IsNot FlowLayoutPanel Then FlowLayoutPanel.Controls.Add(e.Control)
    End Sub
End Class

Public Class UISplitContainer
    Inherits SplitContainer
    Public Property Style As UIStyle
    Public Property ZoomScaleRect As Rectangle
End Class

Public Class UIContextMenuStrip
    Inherits ContextMenuStrip
    Public Property Style As UIStyle
    Public Property ZoomScaleRect As Rectangle

    Public Sub New()
    End Sub

    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub
End Class

Public Class UIProgressIndicator
    Inherits Control

    ''' <summary>
    ''' Nothing is drawn and nothing animates here; Sunny.UI's indicator paints a turning ring of
    ''' dots.
    ''' </summary>
    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
    End Sub
    Public Property Style As UIStyle
    Public Property ZoomScaleRect As Rectangle
End Class
