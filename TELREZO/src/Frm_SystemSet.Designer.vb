<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_SystemSet
    Inherits Sunny.UI.UIPage

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.UiLine2 = New Sunny.UI.UILine()
        Me.UiLine3 = New Sunny.UI.UILine()
        Me.UiLine1 = New Sunny.UI.UILine()
        Me.UiTextBox1 = New Sunny.UI.UITextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.UiTrackBar1 = New Sunny.UI.UITrackBar()
        Me.UiSwitch3 = New Sunny.UI.UISwitch()
        Me.UiSwitch2 = New Sunny.UI.UISwitch()
        Me.UiSwitch1 = New Sunny.UI.UISwitch()
        Me.UiSymbolButton1 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton3 = New Sunny.UI.UISymbolButton()
        Me.UiDatePicker1 = New Sunny.UI.UIDatePicker()
        Me.UiTimePicker1 = New Sunny.UI.UITimePicker()
        Me.UiComboBox2 = New Sunny.UI.UIComboBox()
        Me.UiComboBox1 = New Sunny.UI.UIComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.UiLine2)
        Me.Panel1.Controls.Add(Me.UiLine3)
        Me.Panel1.Controls.Add(Me.UiLine1)
        Me.Panel1.Controls.Add(Me.UiTextBox1)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.UiTrackBar1)
        Me.Panel1.Controls.Add(Me.UiSwitch3)
        Me.Panel1.Controls.Add(Me.UiSwitch2)
        Me.Panel1.Controls.Add(Me.UiSwitch1)
        Me.Panel1.Controls.Add(Me.UiSymbolButton1)
        Me.Panel1.Controls.Add(Me.UiSymbolButton3)
        Me.Panel1.Controls.Add(Me.UiDatePicker1)
        Me.Panel1.Controls.Add(Me.UiTimePicker1)
        Me.Panel1.Controls.Add(Me.UiComboBox2)
        Me.Panel1.Controls.Add(Me.UiComboBox1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(68, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(775, 549)
        Me.Panel1.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(174, 497)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(269, 23)
        Me.Label12.TabIndex = 135
        Me.Label12.Text = "---"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(28, 497)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(143, 23)
        Me.Label11.TabIndex = 134
        Me.Label11.Text = "控制器时间"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLine2
        '
        Me.UiLine2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine2.LineDashStyle = Sunny.UI.UILineDashStyle.Solid
        Me.UiLine2.Location = New System.Drawing.Point(2, 441)
        Me.UiLine2.Margin = New System.Windows.Forms.Padding(0)
        Me.UiLine2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine2.Name = "UiLine2"
        Me.UiLine2.Size = New System.Drawing.Size(763, 11)
        Me.UiLine2.TabIndex = 133
        Me.UiLine2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine3
        '
        Me.UiLine3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine3.LineDashStyle = Sunny.UI.UILineDashStyle.Solid
        Me.UiLine3.Location = New System.Drawing.Point(2, 177)
        Me.UiLine3.Margin = New System.Windows.Forms.Padding(0)
        Me.UiLine3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine3.Name = "UiLine3"
        Me.UiLine3.Size = New System.Drawing.Size(763, 11)
        Me.UiLine3.TabIndex = 133
        Me.UiLine3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine1
        '
        Me.UiLine1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine1.LineDashStyle = Sunny.UI.UILineDashStyle.Solid
        Me.UiLine1.Location = New System.Drawing.Point(2, 289)
        Me.UiLine1.Margin = New System.Windows.Forms.Padding(0)
        Me.UiLine1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine1.Name = "UiLine1"
        Me.UiLine1.Size = New System.Drawing.Size(763, 11)
        Me.UiLine1.TabIndex = 133
        Me.UiLine1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox1
        '
        Me.UiTextBox1.ButtonSymbol = 0
        Me.UiTextBox1.ButtonSymbolSize = 25
        Me.UiTextBox1.ButtonWidth = 25
        Me.UiTextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox1.DecimalPlaces = 0
        Me.UiTextBox1.DoubleValue = 318.0R
        Me.UiTextBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox1.HasMaximum = True
        Me.UiTextBox1.HasMinimum = True
        Me.UiTextBox1.IntValue = 318
        Me.UiTextBox1.Location = New System.Drawing.Point(177, 53)
        Me.UiTextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox1.Maximum = 999999.0R
        Me.UiTextBox1.MaximumEnabled = True
        Me.UiTextBox1.MaxLength = 6
        Me.UiTextBox1.Minimum = 0R
        Me.UiTextBox1.MinimumEnabled = True
        Me.UiTextBox1.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox1.Name = "UiTextBox1"
        Me.UiTextBox1.ShowText = False
        Me.UiTextBox1.Size = New System.Drawing.Size(262, 29)
        Me.UiTextBox1.Symbol = 62142
        Me.UiTextBox1.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiTextBox1.TabIndex = 132
        Me.UiTextBox1.Text = "318"
        Me.UiTextBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox1.Type = Sunny.UI.UITextBox.UIEditType.[Integer]
        Me.UiTextBox1.Watermark = ""
        Me.UiTextBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Green
        Me.Label7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(456, 98)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 26)
        Me.Label7.TabIndex = 131
        Me.Label7.Text = "A"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UiTrackBar1
        '
        Me.UiTrackBar1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTrackBar1.Location = New System.Drawing.Point(177, 97)
        Me.UiTrackBar1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiTrackBar1.Name = "UiTrackBar1"
        Me.UiTrackBar1.Size = New System.Drawing.Size(262, 29)
        Me.UiTrackBar1.TabIndex = 130
        Me.UiTrackBar1.Text = "UiTrackBar1"
        Me.UiTrackBar1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSwitch3
        '
        Me.UiSwitch3.Active = True
        Me.UiSwitch3.BackColor = System.Drawing.Color.Transparent
        Me.UiSwitch3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSwitch3.Location = New System.Drawing.Point(177, 230)
        Me.UiSwitch3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSwitch3.Name = "UiSwitch3"
        Me.UiSwitch3.Size = New System.Drawing.Size(60, 27)
        Me.UiSwitch3.TabIndex = 129
        Me.UiSwitch3.Text = "UiSwitch3"
        Me.UiSwitch3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSwitch2
        '
        Me.UiSwitch2.Active = True
        Me.UiSwitch2.BackColor = System.Drawing.Color.Transparent
        Me.UiSwitch2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSwitch2.Location = New System.Drawing.Point(177, 190)
        Me.UiSwitch2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSwitch2.Name = "UiSwitch2"
        Me.UiSwitch2.Size = New System.Drawing.Size(60, 27)
        Me.UiSwitch2.TabIndex = 129
        Me.UiSwitch2.Text = "UiSwitch3"
        Me.UiSwitch2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSwitch1
        '
        Me.UiSwitch1.Active = True
        Me.UiSwitch1.BackColor = System.Drawing.Color.Transparent
        Me.UiSwitch1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSwitch1.Location = New System.Drawing.Point(177, 143)
        Me.UiSwitch1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSwitch1.Name = "UiSwitch1"
        Me.UiSwitch1.Size = New System.Drawing.Size(60, 27)
        Me.UiSwitch1.TabIndex = 129
        Me.UiSwitch1.Text = "UiSwitch3"
        Me.UiSwitch1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton1
        '
        Me.UiSymbolButton1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.UiSymbolButton1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton1.Location = New System.Drawing.Point(335, 393)
        Me.UiSymbolButton1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton1.Name = "UiSymbolButton1"
        Me.UiSymbolButton1.Size = New System.Drawing.Size(102, 29)
        Me.UiSymbolButton1.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton1.SymbolSize = 22
        Me.UiSymbolButton1.TabIndex = 127
        Me.UiSymbolButton1.Text = "设置"
        Me.UiSymbolButton1.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton3
        '
        Me.UiSymbolButton3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.UiSymbolButton3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.Location = New System.Drawing.Point(177, 393)
        Me.UiSymbolButton3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton3.Name = "UiSymbolButton3"
        Me.UiSymbolButton3.Size = New System.Drawing.Size(125, 29)
        Me.UiSymbolButton3.Symbol = 61705
        Me.UiSymbolButton3.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton3.SymbolSize = 22
        Me.UiSymbolButton3.TabIndex = 127
        Me.UiSymbolButton3.Text = "与电脑同步"
        Me.UiSymbolButton3.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiDatePicker1
        '
        Me.UiDatePicker1.FillColor = System.Drawing.Color.White
        Me.UiDatePicker1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiDatePicker1.Location = New System.Drawing.Point(177, 310)
        Me.UiDatePicker1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiDatePicker1.MaxLength = 10
        Me.UiDatePicker1.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiDatePicker1.Name = "UiDatePicker1"
        Me.UiDatePicker1.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiDatePicker1.Size = New System.Drawing.Size(150, 29)
        Me.UiDatePicker1.SymbolDropDown = 61555
        Me.UiDatePicker1.SymbolNormal = 61555
        Me.UiDatePicker1.TabIndex = 126
        Me.UiDatePicker1.Text = "2022-11-22"
        Me.UiDatePicker1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiDatePicker1.Value = New Date(2022, 11, 22, 16, 15, 32, 6)
        Me.UiDatePicker1.Watermark = ""
        Me.UiDatePicker1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTimePicker1
        '
        Me.UiTimePicker1.FillColor = System.Drawing.Color.White
        Me.UiTimePicker1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTimePicker1.Location = New System.Drawing.Point(335, 310)
        Me.UiTimePicker1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTimePicker1.MaxLength = 8
        Me.UiTimePicker1.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiTimePicker1.Name = "UiTimePicker1"
        Me.UiTimePicker1.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiTimePicker1.Size = New System.Drawing.Size(104, 29)
        Me.UiTimePicker1.SymbolDropDown = 61555
        Me.UiTimePicker1.SymbolNormal = 61555
        Me.UiTimePicker1.TabIndex = 125
        Me.UiTimePicker1.Text = "16:05:46"
        Me.UiTimePicker1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTimePicker1.Value = New Date(2022, 11, 22, 16, 5, 46, 638)
        Me.UiTimePicker1.Watermark = ""
        Me.UiTimePicker1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox2
        '
        Me.UiComboBox2.DataSource = Nothing
        Me.UiComboBox2.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox2.FillColor = System.Drawing.Color.White
        Me.UiComboBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox2.Location = New System.Drawing.Point(177, 349)
        Me.UiComboBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox2.MaxDropDownItems = 20
        Me.UiComboBox2.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox2.Name = "UiComboBox2"
        Me.UiComboBox2.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox2.Size = New System.Drawing.Size(577, 29)
        Me.UiComboBox2.TabIndex = 124
        Me.UiComboBox2.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox2.Watermark = ""
        Me.UiComboBox2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox1
        '
        Me.UiComboBox1.DataSource = Nothing
        Me.UiComboBox1.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox1.FillColor = System.Drawing.Color.White
        Me.UiComboBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox1.Location = New System.Drawing.Point(177, 13)
        Me.UiComboBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox1.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox1.Name = "UiComboBox1"
        Me.UiComboBox1.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox1.Size = New System.Drawing.Size(262, 29)
        Me.UiComboBox1.TabIndex = 124
        Me.UiComboBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox1.Watermark = ""
        Me.UiComboBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(28, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(143, 23)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "背光调节"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(28, 232)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(143, 23)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "自动亮度"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(28, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(143, 23)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "距离传感器"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(31, 266)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(545, 23)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "备注：仅HMU15N-EMS产品上有该功能"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(28, 145)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(143, 23)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "蜂鸣器使能"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(28, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(143, 23)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "密码设置"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(174, 461)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(269, 23)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "---"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(28, 461)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(143, 23)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "U盘连接状态"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(28, 313)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "日期与时间"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(28, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(143, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "系统语言"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Frm_SystemSet
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(868, 582)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Name = "Frm_SystemSet"
        Me.Text = "Frm_PortSet"
        Me.TitleFont = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents UiComboBox1 As Sunny.UI.UIComboBox
    Friend WithEvents UiTimePicker1 As Sunny.UI.UITimePicker
    Friend WithEvents UiDatePicker1 As Sunny.UI.UIDatePicker
    WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Private WithEvents UiSwitch2 As Sunny.UI.UISwitch
    Private WithEvents UiSwitch1 As Sunny.UI.UISwitch
    Friend WithEvents Label5 As Label
    Friend WithEvents UiTrackBar1 As Sunny.UI.UITrackBar
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Private WithEvents UiSwitch3 As Sunny.UI.UISwitch
    Friend WithEvents Label16 As Label
    Friend WithEvents UiTextBox1 As Sunny.UI.UITextBox
    WithEvents UiSymbolButton1 As Sunny.UI.UISymbolButton
    Friend WithEvents UiLine1 As Sunny.UI.UILine
    Friend WithEvents UiComboBox2 As Sunny.UI.UIComboBox
    Friend WithEvents UiLine2 As Sunny.UI.UILine
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents UiLine3 As Sunny.UI.UILine
    Friend WithEvents Label10 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
End Class
