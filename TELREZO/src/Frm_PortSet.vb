''' <summary>
''' Edits the settings for four serial ports (baud rate, stop bits and parity), a fifth port that
''' has only a baud rate chosen from CANBandStr, and an Ethernet IP, subnet mask and gateway. Load
''' fills the combo lists once. Each time the form becomes visible it relabels the controls and
''' ReadValue copies BigConfig.Ports into them, or applies defaults when Ports is Nothing. On
''' Finalize, unless SystemCloseFlag is set, WriteValue copies the controls back into
''' BigConfig.Ports. Combo values travel as list indexes, not text, so the stored numbers only mean
''' something while the list order in Mod_ParaSet stays the same.
''' </summary>
Public Class Frm_PortSet
    Implements BaseFrm
    Private Sub Frm_PortSet_Initialize(sender As Object, e As EventArgs) Handles Me.Initialize
        UiTextBox1.Focus()
    End Sub

    Private Sub UiFlowLayoutPanel1_Resize(sender As Object, e As EventArgs) Handles UiFlowLayoutPanel1.Resize
        ' Centers UiPanel1 horizontally by giving it a left margin of half the spare width. For
        ' example, a flow width of 800 and a panel width of 600 give a left margin of 100. The "/"
        ' operator yields a Double, which is converted to Integer with banker's rounding, so 101 /
        ' 2 becomes 50. When the panel is as wide as or wider than the flow panel, it falls back
        ' to a fixed 4-pixel left margin.
        If UiFlowLayoutPanel1.Width - UiPanel1.Width > 0 Then
            UiPanel1.Margin = New Padding((UiFlowLayoutPanel1.Width - UiPanel1.Width) / 2, 5, 4, 5)
        Else
            UiPanel1.Margin = New Padding(4, 5, 4, 5)
        End If
    End Sub
    Private Sub Frm_PortSet_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Turns off the drawn borders on both containers so the centered panel shows no frame.
        UiFlowLayoutPanel1.RectSides = ToolStripStatusLabelBorderSides.None
        UiPanel1.RectSides = ToolStripStatusLabelBorderSides.None

        '波特率
        UiComboBox1.Items.AddRange(Mod_ParaSet.BandStr)
        ' Every stored baudRate is an index into one of these arrays. The first four ports share
        ' BandStr, and UiComboBox15 uses CANBandStr, so the index in Ports(4) refers to a
        ' different list.
        UiComboBox6.Items.AddRange(Mod_ParaSet.BandStr)
        UiComboBox9.Items.AddRange(Mod_ParaSet.BandStr)
        UiComboBox12.Items.AddRange(Mod_ParaSet.BandStr)
        UiComboBox15.Items.AddRange(Mod_ParaSet.CANBandStr)

        '停止位
        UiComboBox2.Items.AddRange(Mod_ParaSet.StopBitStr)
        ' Stop-bit lists for the four serial ports; the selected index is what Ports(n).stopBits
        ' holds.
        UiComboBox5.Items.AddRange(Mod_ParaSet.StopBitStr)
        UiComboBox8.Items.AddRange(Mod_ParaSet.StopBitStr)
        UiComboBox11.Items.AddRange(Mod_ParaSet.StopBitStr)

        '校验位
        UiCboAddItems(UiComboBox3, CheckBitStr_C, CheckBitStr_TW, CheckBitStr_E)
        ' Each parity box gets the same three lists through UiCboAddItems, and the selected index
        ' becomes Ports(n).parity.
        UiCboAddItems(UiComboBox4, CheckBitStr_C, CheckBitStr_TW, CheckBitStr_E)
        UiCboAddItems(UiComboBox7, CheckBitStr_C, CheckBitStr_TW, CheckBitStr_E)
        UiCboAddItems(UiComboBox10, CheckBitStr_C, CheckBitStr_TW, CheckBitStr_E)

    End Sub

    Private Sub Frm_PortSet_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        'set config page show
        If Me.Visible = True Then
            '更新语言
            Linguister()
            ' Labels are set before ReadValue, and the values are re-read on every show, so edits
            ' made to BigConfig while the form was hidden appear the next time it opens.
            ReadValue()
        End If
    End Sub

    Private Sub Frm_PortSet_Finalize(sender As Object, e As EventArgs) Handles Me.Finalize
        ' Writes back only when the form is finalized outside a system close; during a close,
        ' BigConfig.Ports and My.Settings are left as they were.
        If SystemCloseFlag = False Then
            WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Enables or disables the first serial port's three combo boxes and their labels together,
    ''' following the switch value.
    ''' </summary>
    Private Sub UiSwitch1_ValueChanged(sender As Object, value As Boolean)
        If value Then
            UiComboBox1.Enabled = True
            UiComboBox2.Enabled = True
            UiComboBox3.Enabled = True
            UiLabel1.Enabled = True
            UiLabel2.Enabled = True
            UiLabel3.Enabled = True
        Else
            UiComboBox1.Enabled = False
            UiComboBox2.Enabled = False
            UiComboBox3.Enabled = False
            UiLabel1.Enabled = False
            UiLabel2.Enabled = False
            UiLabel3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same enable toggle for the second serial port's controls (UiComboBox6, 5 and 4 with
    ''' UiLabel6, 5 and 4).
    ''' </summary>
    Private Sub UiSwitch2_ValueChanged(sender As Object, value As Boolean)
        If value Then
            UiComboBox6.Enabled = True
            UiComboBox5.Enabled = True
            UiComboBox4.Enabled = True
            UiLabel6.Enabled = True
            UiLabel5.Enabled = True
            UiLabel4.Enabled = True
        Else
            UiComboBox6.Enabled = False
            UiComboBox5.Enabled = False
            UiComboBox4.Enabled = False
            UiLabel6.Enabled = False
            UiLabel5.Enabled = False
            UiLabel4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same enable toggle for the third serial port's controls (UiComboBox9, 8 and 7).
    ''' </summary>
    Private Sub UiSwitch3_ValueChanged(sender As Object, value As Boolean)
        If value Then
            UiComboBox9.Enabled = True
            UiComboBox8.Enabled = True
            UiComboBox7.Enabled = True
            UiLabel9.Enabled = True
            UiLabel8.Enabled = True
            UiLabel7.Enabled = True
        Else
            UiComboBox9.Enabled = False
            UiComboBox8.Enabled = False
            UiComboBox7.Enabled = False
            UiLabel9.Enabled = False
            UiLabel8.Enabled = False
            UiLabel7.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same enable toggle for the fourth serial port's controls (UiComboBox12, 11 and 10).
    ''' </summary>
    Private Sub UiSwitch4_ValueChanged(sender As Object, value As Boolean)
        If value Then
            UiComboBox12.Enabled = True
            UiComboBox11.Enabled = True
            UiComboBox10.Enabled = True
            UiLabel12.Enabled = True
            UiLabel11.Enabled = True
            UiLabel10.Enabled = True
        Else
            UiComboBox12.Enabled = False
            UiComboBox11.Enabled = False
            UiComboBox10.Enabled = False
            UiLabel12.Enabled = False
            UiLabel11.Enabled = False
            UiLabel10.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Toggles the fifth port's single baud-rate box and its label.
    ''' </summary>
    Private Sub UiSwitch5_ValueChanged(sender As Object, value As Boolean)
        If value Then
            UiLabel15.Enabled = True
            UiComboBox15.Enabled = True
        Else
            UiLabel15.Enabled = False
            UiComboBox15.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Toggles the three Ethernet address boxes and their labels.
    ''' </summary>
    Private Sub UiSwitch6_ValueChanged(sender As Object, value As Boolean)
        If value Then
            UiipTextBox1.Enabled = True
            UiipTextBox2.Enabled = True
            UiipTextBox3.Enabled = True
            UiLabel18.Enabled = True
            UiLabel17.Enabled = True
            UiLabel16.Enabled = True
        Else
            UiipTextBox1.Enabled = False
            UiipTextBox2.Enabled = False
            UiipTextBox3.Enabled = False
            UiLabel18.Enabled = False
            UiLabel17.Enabled = False
            UiLabel16.Enabled = False
        End If
    End Sub

    Public Sub ReadValue() Implements BaseFrm.ReadValue
        Try
            ' With no saved ports, every serial port gets baud index 3, stop-bit index 1 and
            ' parity index 0, and the fifth port gets index 5. The Ethernet boxes take Port_IP,
            ' Port_SubnetMask and Port_Gateway.
            If BigConfig.Ports Is Nothing Then

                UiComboBox1.SelectedIndex = 3
                UiComboBox2.SelectedIndex = 1
                UiComboBox3.SelectedIndex = 0

                UiComboBox6.SelectedIndex = 3
                UiComboBox5.SelectedIndex = 1
                UiComboBox4.SelectedIndex = 0

                UiComboBox9.SelectedIndex = 3
                UiComboBox8.SelectedIndex = 1
                UiComboBox7.SelectedIndex = 0

                UiComboBox12.SelectedIndex = 3
                UiComboBox11.SelectedIndex = 1
                UiComboBox10.SelectedIndex = 0


                UiComboBox15.SelectedIndex = 5
                UiipTextBox1.Text = Port_IP
                UiipTextBox2.Text = Port_SubnetMask
                UiipTextBox3.Text = Port_Gateway

            Else

                ' Each saved field is used directly as a SelectedIndex, so a value outside its
                ' list's range raises an exception. This branch also needs Ports to reach index 5.
                ' Ports(4) carries only a baud rate, and Ports(5) carries only the address fields.
                UiComboBox1.SelectedIndex = BigConfig.Ports(0).baudRate
                UiComboBox2.SelectedIndex = BigConfig.Ports(0).stopBits
                UiComboBox3.SelectedIndex = BigConfig.Ports(0).parity

                UiComboBox6.SelectedIndex = BigConfig.Ports(1).baudRate
                UiComboBox5.SelectedIndex = BigConfig.Ports(1).stopBits
                UiComboBox4.SelectedIndex = BigConfig.Ports(1).parity

                UiComboBox9.SelectedIndex = BigConfig.Ports(2).baudRate
                UiComboBox8.SelectedIndex = BigConfig.Ports(2).stopBits
                UiComboBox7.SelectedIndex = BigConfig.Ports(2).parity

                UiComboBox12.SelectedIndex = BigConfig.Ports(3).baudRate
                UiComboBox11.SelectedIndex = BigConfig.Ports(3).stopBits
                UiComboBox10.SelectedIndex = BigConfig.Ports(3).parity

                UiComboBox15.SelectedIndex = BigConfig.Ports(4).baudRate

                UiipTextBox1.Text = BigConfig.Ports(5).address
                UiipTextBox2.Text = BigConfig.Ports(5).mask
                UiipTextBox3.Text = BigConfig.Ports(5).gateway
            End If
        Catch ex As Exception
            ' Any failure stops loading part-way: controls assigned before the failing line keep
            ' their new values, and the rest keep whatever they showed before.
            MsgBox("LoadData Error", MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
        End Try
    End Sub

    Public Sub WriteValue() Implements BaseFrm.WriteValue
        Try
            ' ReDim without Preserve replaces Ports with a new six-element array (indexes 0
            ' through 5) instead of updating the old one, so nothing from the previous array
            ' carries over.
            ReDim BigConfig.Ports(5)
            ' SelectedIndex is stored as is; a box with no selection stores -1, which ReadValue
            ' would later try to set back.
            BigConfig.Ports(0).baudRate = UiComboBox1.SelectedIndex
            BigConfig.Ports(0).stopBits = UiComboBox2.SelectedIndex
            BigConfig.Ports(0).parity = UiComboBox3.SelectedIndex

            BigConfig.Ports(1).baudRate = UiComboBox6.SelectedIndex
            BigConfig.Ports(1).stopBits = UiComboBox5.SelectedIndex
            BigConfig.Ports(1).parity = UiComboBox4.SelectedIndex

            BigConfig.Ports(2).baudRate = UiComboBox9.SelectedIndex
            BigConfig.Ports(2).stopBits = UiComboBox8.SelectedIndex
            BigConfig.Ports(2).parity = UiComboBox7.SelectedIndex

            BigConfig.Ports(3).baudRate = UiComboBox12.SelectedIndex
            BigConfig.Ports(3).stopBits = UiComboBox11.SelectedIndex
            BigConfig.Ports(3).parity = UiComboBox10.SelectedIndex

            BigConfig.Ports(4).baudRate = UiComboBox15.SelectedIndex
            BigConfig.Ports(5).address = UiipTextBox1.Text
            BigConfig.Ports(5).mask = UiipTextBox2.Text
            BigConfig.Ports(5).gateway = UiipTextBox3.Text

            ' Only the mask and the gateway are also persisted to My.Settings and saved here; the
            ' IP text goes only into BigConfig.Ports(5).
            My.Settings.SubnetMask = UiipTextBox2.Text
            My.Settings.Gateway = UiipTextBox3.Text
            My.Settings.Save()
        Catch ex As Exception
            ' A failure after the ReDim leaves Ports filled only up to the field that failed.
            MsgBox("WriteValue Error", MsgBoxStyle.Information, GetLangString(enum_LangStr.提示))
        End Try

    End Sub

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim param As CreateParams = MyBase.CreateParams
            ' Adds the Win32 WS_EX_COMPOSITED extended style (&H2000000), which paints the form
            ' and its children double-buffered to reduce flicker while resizing.
            param.ExStyle = param.ExStyle Or &H2000000
            Return param
        End Get
    End Property
    ''' <summary>
    ''' Sets label and title text for the current Language. Simplified and Traditional Chinese each
    ''' get their own strings, and any other value falls through to English.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.简体中文 Then
            UiLabel1.Text = "波特率"
            UiLabel2.Text = "停止位"
            UiLabel3.Text = "校验位"

            UiLabel6.Text = "波特率"
            UiLabel5.Text = "停止位"
            UiLabel4.Text = "校验位"

            UiLabel9.Text = "波特率"
            UiLabel8.Text = "停止位"
            UiLabel7.Text = "校验位"

            UiLabel12.Text = "波特率"
            UiLabel11.Text = "停止位"
            UiLabel10.Text = "校验位"

            UiLabel15.Text = "波特率"
            UiTitlePanel6.Text = "以太网口"
            UiLabel18.Text = "IP"
            UiLabel17.Text = "子网掩码"
            UiLabel16.Text = "网关"

        Else
            ' The Traditional Chinese branch differs from the Simplified one only in the parity,
            ' Ethernet, subnet mask and gateway strings.
            If Language = _Language.繁体中文 Then
                UiLabel1.Text = "波特率"
                UiLabel2.Text = "停止位"
                UiLabel3.Text = "校驗位"

                UiLabel6.Text = "波特率"
                UiLabel5.Text = "停止位"
                UiLabel4.Text = "校驗位"

                UiLabel9.Text = "波特率"
                UiLabel8.Text = "停止位"
                UiLabel7.Text = "校驗位"

                UiLabel12.Text = "波特率"
                UiLabel11.Text = "停止位"
                UiLabel10.Text = "校驗位"

                UiLabel15.Text = "波特率"
                UiTitlePanel6.Text = "以太網口"
                UiLabel18.Text = "IP"
                UiLabel17.Text = "子網掩碼"
                UiLabel16.Text = "網關"

            Else
                UiLabel1.Text = "Baud Rate"
                UiLabel2.Text = "Stop Bit"
                UiLabel3.Text = "Parity Bit"

                UiLabel6.Text = "Baud Rate"
                UiLabel5.Text = "Stop Bit"
                UiLabel4.Text = "Parity Bit"

                UiLabel9.Text = "Baud Rate"
                UiLabel8.Text = "Stop Bit"
                UiLabel7.Text = "Parity Bit"

                UiLabel12.Text = "Baud Rate"
                UiLabel11.Text = "Stop Bit"
                UiLabel10.Text = "Parity Bit"

                UiLabel15.Text = "Baud Rate"
                UiTitlePanel6.Text = "Network"
                UiLabel18.Text = "IP"
                UiLabel17.Text = "Subnet Mask"
                UiLabel16.Text = "Gateway"

            End If
        End If

    End Sub

    Private Sub UiPanel1_MouseEnter(sender As Object, e As EventArgs) Handles UiPanel1.MouseEnter
        ' When the mouse enters UiPanel1, the text box is set to "123", its first two characters
        ' are selected, and it takes focus, so the selection is visible.
        UiTextBox1.Text = "123"
        UiTextBox1.SelectionStart = 0
        UiTextBox1.SelectionLength = 2
        UiTextBox1.Focus()
    End Sub
End Class
