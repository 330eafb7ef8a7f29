<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_Device
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UiTitlePanel1 = New Sunny.UI.UITitlePanel()
        Me.UiSymbolButton4 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton3 = New Sunny.UI.UISymbolButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.UiIntegerUpDown1 = New Sunny.UI.UIIntegerUpDown()
        Me.UiSymbolButton2 = New Sunny.UI.UISymbolButton()
        Me.uiSymbolButton1 = New Sunny.UI.UISymbolButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.UiIntegerUpDown2 = New Sunny.UI.UIIntegerUpDown()
        Me.UiipTextBox1 = New Sunny.UI.UIIPTextBox()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.UiLabel6 = New Sunny.UI.UILabel()
        Me.UiLabel7 = New Sunny.UI.UILabel()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiTextBox1 = New Sunny.UI.UITextBox()
        Me.UiComboBox3 = New Sunny.UI.UIComboBox()
        Me.UiComboBox2 = New Sunny.UI.UIComboBox()
        Me.UiComboBox1 = New Sunny.UI.UIComboBox()
        Me.UiTextBox0 = New Sunny.UI.UITextBox()
        Me.UiLabel11 = New Sunny.UI.UILabel()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.UiLabel10 = New Sunny.UI.UILabel()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.UiSwitch1 = New Sunny.UI.UISwitch()
        Me.UiLabel9 = New Sunny.UI.UILabel()
        Me.UiLabel8 = New Sunny.UI.UILabel()
        Me.UiTitlePanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiTitlePanel1
        '
        Me.UiTitlePanel1.Controls.Add(Me.UiSymbolButton4)
        Me.UiTitlePanel1.Controls.Add(Me.UiSymbolButton3)
        Me.UiTitlePanel1.Controls.Add(Me.Panel1)
        Me.UiTitlePanel1.Controls.Add(Me.UiSwitch1)
        Me.UiTitlePanel1.Controls.Add(Me.UiLabel9)
        Me.UiTitlePanel1.Controls.Add(Me.UiLabel8)
        Me.UiTitlePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTitlePanel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTitlePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UiTitlePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.UiTitlePanel1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiTitlePanel1.Name = "UiTitlePanel1"
        Me.UiTitlePanel1.Padding = New System.Windows.Forms.Padding(0, 35, 0, 0)
        Me.UiTitlePanel1.ShowText = False
        Me.UiTitlePanel1.Size = New System.Drawing.Size(334, 382)
        Me.UiTitlePanel1.Style = Sunny.UI.UIStyle.Custom
        Me.UiTitlePanel1.TabIndex = 0
        Me.UiTitlePanel1.Text = Nothing
        Me.UiTitlePanel1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTitlePanel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton4
        '
        Me.UiSymbolButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton4.Location = New System.Drawing.Point(1, 36)
        Me.UiSymbolButton4.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton4.Name = "UiSymbolButton4"
        Me.UiSymbolButton4.Size = New System.Drawing.Size(47, 35)
        Me.UiSymbolButton4.Style = Sunny.UI.UIStyle.Custom
        Me.UiSymbolButton4.Symbol = 261639
        Me.UiSymbolButton4.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton4.SymbolSize = 25
        Me.UiSymbolButton4.TabIndex = 117
        Me.UiSymbolButton4.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton3
        '
        Me.UiSymbolButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.Location = New System.Drawing.Point(294, 36)
        Me.UiSymbolButton3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton3.Name = "UiSymbolButton3"
        Me.UiSymbolButton3.Size = New System.Drawing.Size(39, 35)
        Me.UiSymbolButton3.Style = Sunny.UI.UIStyle.Custom
        Me.UiSymbolButton3.Symbol = 61453
        Me.UiSymbolButton3.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton3.SymbolSize = 22
        Me.UiSymbolButton3.TabIndex = 116
        Me.UiSymbolButton3.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.UiIntegerUpDown1)
        Me.Panel1.Controls.Add(Me.UiSymbolButton2)
        Me.Panel1.Controls.Add(Me.uiSymbolButton1)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.UiLabel1)
        Me.Panel1.Controls.Add(Me.UiTextBox1)
        Me.Panel1.Controls.Add(Me.UiComboBox3)
        Me.Panel1.Controls.Add(Me.UiComboBox2)
        Me.Panel1.Controls.Add(Me.UiComboBox1)
        Me.Panel1.Controls.Add(Me.UiTextBox0)
        Me.Panel1.Controls.Add(Me.UiLabel11)
        Me.Panel1.Controls.Add(Me.UiLabel4)
        Me.Panel1.Controls.Add(Me.UiLabel10)
        Me.Panel1.Controls.Add(Me.UiLabel3)
        Me.Panel1.Controls.Add(Me.UiLabel2)
        Me.Panel1.Location = New System.Drawing.Point(3, 70)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 305)
        Me.Panel1.TabIndex = 114
        '
        'UiIntegerUpDown1
        '
        Me.UiIntegerUpDown1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiIntegerUpDown1.HasMaximum = True
        Me.UiIntegerUpDown1.HasMinimum = True
        Me.UiIntegerUpDown1.Location = New System.Drawing.Point(115, 144)
        Me.UiIntegerUpDown1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiIntegerUpDown1.Maximum = 254
        Me.UiIntegerUpDown1.MaximumEnabled = True
        Me.UiIntegerUpDown1.Minimum = 1
        Me.UiIntegerUpDown1.MinimumEnabled = True
        Me.UiIntegerUpDown1.MinimumSize = New System.Drawing.Size(100, 0)
        Me.UiIntegerUpDown1.Name = "UiIntegerUpDown1"
        Me.UiIntegerUpDown1.ShowText = False
        Me.UiIntegerUpDown1.Size = New System.Drawing.Size(116, 29)
        Me.UiIntegerUpDown1.Style = Sunny.UI.UIStyle.Custom
        Me.UiIntegerUpDown1.TabIndex = 116
        Me.UiIntegerUpDown1.Text = "UiIntegerUpDown1"
        Me.UiIntegerUpDown1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiIntegerUpDown1.Value = 1
        Me.UiIntegerUpDown1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton2
        '
        Me.UiSymbolButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton2.Location = New System.Drawing.Point(174, 266)
        Me.UiSymbolButton2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton2.Name = "UiSymbolButton2"
        Me.UiSymbolButton2.Size = New System.Drawing.Size(115, 35)
        Me.UiSymbolButton2.Style = Sunny.UI.UIStyle.Custom
        Me.UiSymbolButton2.Symbol = 57388
        Me.UiSymbolButton2.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton2.SymbolSize = 22
        Me.UiSymbolButton2.TabIndex = 115
        Me.UiSymbolButton2.Text = "绑定计算量"
        Me.UiSymbolButton2.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'uiSymbolButton1
        '
        Me.uiSymbolButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uiSymbolButton1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.uiSymbolButton1.Location = New System.Drawing.Point(34, 266)
        Me.uiSymbolButton1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.uiSymbolButton1.Name = "uiSymbolButton1"
        Me.uiSymbolButton1.Size = New System.Drawing.Size(115, 35)
        Me.uiSymbolButton1.Style = Sunny.UI.UIStyle.Custom
        Me.uiSymbolButton1.Symbol = 362835
        Me.uiSymbolButton1.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.uiSymbolButton1.SymbolSize = 22
        Me.uiSymbolButton1.TabIndex = 115
        Me.uiSymbolButton1.Text = "报文设置"
        Me.uiSymbolButton1.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.uiSymbolButton1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.UiIntegerUpDown2)
        Me.Panel2.Controls.Add(Me.UiipTextBox1)
        Me.Panel2.Controls.Add(Me.UiLabel5)
        Me.Panel2.Controls.Add(Me.UiLabel6)
        Me.Panel2.Controls.Add(Me.UiLabel7)
        Me.Panel2.Location = New System.Drawing.Point(3, 179)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(322, 83)
        Me.Panel2.TabIndex = 114
        Me.Panel2.Visible = False
        '
        'UiIntegerUpDown2
        '
        Me.UiIntegerUpDown2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiIntegerUpDown2.HasMaximum = True
        Me.UiIntegerUpDown2.HasMinimum = True
        Me.UiIntegerUpDown2.Location = New System.Drawing.Point(112, 45)
        Me.UiIntegerUpDown2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiIntegerUpDown2.Maximum = 65535
        Me.UiIntegerUpDown2.MaximumEnabled = True
        Me.UiIntegerUpDown2.Minimum = 1
        Me.UiIntegerUpDown2.MinimumEnabled = True
        Me.UiIntegerUpDown2.MinimumSize = New System.Drawing.Size(100, 0)
        Me.UiIntegerUpDown2.Name = "UiIntegerUpDown2"
        Me.UiIntegerUpDown2.ShowText = False
        Me.UiIntegerUpDown2.Size = New System.Drawing.Size(116, 29)
        Me.UiIntegerUpDown2.Style = Sunny.UI.UIStyle.Custom
        Me.UiIntegerUpDown2.TabIndex = 116
        Me.UiIntegerUpDown2.Text = "UiIntegerUpDown1"
        Me.UiIntegerUpDown2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiIntegerUpDown2.Value = 1
        Me.UiIntegerUpDown2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiipTextBox1
        '
        Me.UiipTextBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiipTextBox1.Location = New System.Drawing.Point(112, 7)
        Me.UiipTextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiipTextBox1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiipTextBox1.Name = "UiipTextBox1"
        Me.UiipTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.UiipTextBox1.ShowText = False
        Me.UiipTextBox1.Size = New System.Drawing.Size(198, 29)
        Me.UiipTextBox1.Style = Sunny.UI.UIStyle.Custom
        Me.UiipTextBox1.TabIndex = 114
        Me.UiipTextBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiipTextBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel5
        '
        Me.UiLabel5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel5.Location = New System.Drawing.Point(7, 10)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel5.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel5.TabIndex = 108
        Me.UiLabel5.Text = "IP"
        Me.UiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel6
        '
        Me.UiLabel6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel6.Location = New System.Drawing.Point(7, 48)
        Me.UiLabel6.Name = "UiLabel6"
        Me.UiLabel6.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel6.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel6.TabIndex = 108
        Me.UiLabel6.Text = "端口号"
        Me.UiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel7
        '
        Me.UiLabel7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel7.Location = New System.Drawing.Point(233, 48)
        Me.UiLabel7.Name = "UiLabel7"
        Me.UiLabel7.Size = New System.Drawing.Size(80, 23)
        Me.UiLabel7.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel7.TabIndex = 108
        Me.UiLabel7.Text = "(1-65535)"
        Me.UiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel7.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel1
        '
        Me.UiLabel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel1.Location = New System.Drawing.Point(10, 6)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel1.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel1.TabIndex = 108
        Me.UiLabel1.Text = "设备名称"
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox1
        '
        Me.UiTextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox1.Location = New System.Drawing.Point(115, 3)
        Me.UiTextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox1.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox1.Name = "UiTextBox1"
        Me.UiTextBox1.ShowText = False
        Me.UiTextBox1.Size = New System.Drawing.Size(198, 29)
        Me.UiTextBox1.Style = Sunny.UI.UIStyle.Custom
        Me.UiTextBox1.TabIndex = 112
        Me.UiTextBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox1.Watermark = ""
        Me.UiTextBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox3
        '
        Me.UiComboBox3.DataSource = Nothing
        Me.UiComboBox3.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox3.FillColor = System.Drawing.Color.White
        Me.UiComboBox3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox3.Location = New System.Drawing.Point(115, 72)
        Me.UiComboBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox3.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox3.Name = "UiComboBox3"
        Me.UiComboBox3.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox3.Size = New System.Drawing.Size(198, 29)
        Me.UiComboBox3.Style = Sunny.UI.UIStyle.Custom
        Me.UiComboBox3.TabIndex = 109
        Me.UiComboBox3.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox3.Watermark = ""
        Me.UiComboBox3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox2
        '
        Me.UiComboBox2.DataSource = Nothing
        Me.UiComboBox2.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox2.FillColor = System.Drawing.Color.White
        Me.UiComboBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox2.Location = New System.Drawing.Point(115, 38)
        Me.UiComboBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox2.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox2.Name = "UiComboBox2"
        Me.UiComboBox2.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox2.Size = New System.Drawing.Size(198, 29)
        Me.UiComboBox2.Style = Sunny.UI.UIStyle.Custom
        Me.UiComboBox2.TabIndex = 109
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
        Me.UiComboBox1.Location = New System.Drawing.Point(115, 108)
        Me.UiComboBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox1.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox1.Name = "UiComboBox1"
        Me.UiComboBox1.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox1.Size = New System.Drawing.Size(198, 29)
        Me.UiComboBox1.Style = Sunny.UI.UIStyle.Custom
        Me.UiComboBox1.TabIndex = 109
        Me.UiComboBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox1.Watermark = ""
        Me.UiComboBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox0
        '
        Me.UiTextBox0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox0.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox0.Location = New System.Drawing.Point(85, 9)
        Me.UiTextBox0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox0.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox0.Name = "UiTextBox0"
        Me.UiTextBox0.ShowText = False
        Me.UiTextBox0.Size = New System.Drawing.Size(17, 20)
        Me.UiTextBox0.Style = Sunny.UI.UIStyle.Custom
        Me.UiTextBox0.TabIndex = 111
        Me.UiTextBox0.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox0.Watermark = ""
        Me.UiTextBox0.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel11
        '
        Me.UiLabel11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel11.Location = New System.Drawing.Point(10, 75)
        Me.UiLabel11.Name = "UiLabel11"
        Me.UiLabel11.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel11.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel11.TabIndex = 108
        Me.UiLabel11.Text = "上级设备ID"
        Me.UiLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel11.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel4
        '
        Me.UiLabel4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel4.Location = New System.Drawing.Point(236, 147)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(80, 23)
        Me.UiLabel4.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel4.TabIndex = 108
        Me.UiLabel4.Text = "(1-254)"
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel10
        '
        Me.UiLabel10.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel10.Location = New System.Drawing.Point(10, 41)
        Me.UiLabel10.Name = "UiLabel10"
        Me.UiLabel10.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel10.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel10.TabIndex = 108
        Me.UiLabel10.Text = "设备类型"
        Me.UiLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel10.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel3
        '
        Me.UiLabel3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel3.Location = New System.Drawing.Point(10, 147)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel3.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel3.TabIndex = 108
        Me.UiLabel3.Text = "模块地址"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel2
        '
        Me.UiLabel2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel2.Location = New System.Drawing.Point(10, 111)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel2.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel2.TabIndex = 108
        Me.UiLabel2.Text = "通讯端口"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSwitch1
        '
        Me.UiSwitch1.Active = True
        Me.UiSwitch1.BackColor = System.Drawing.Color.Transparent
        Me.UiSwitch1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSwitch1.Location = New System.Drawing.Point(262, 39)
        Me.UiSwitch1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSwitch1.Name = "UiSwitch1"
        Me.UiSwitch1.Size = New System.Drawing.Size(60, 27)
        Me.UiSwitch1.Style = Sunny.UI.UIStyle.Custom
        Me.UiSwitch1.TabIndex = 113
        Me.UiSwitch1.Text = "UiSwitch3"
        Me.UiSwitch1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel9
        '
        Me.UiLabel9.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel9.Location = New System.Drawing.Point(121, 41)
        Me.UiLabel9.Name = "UiLabel9"
        Me.UiLabel9.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel9.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel9.TabIndex = 108
        Me.UiLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel9.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel8
        '
        Me.UiLabel8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel8.Location = New System.Drawing.Point(13, 41)
        Me.UiLabel8.Name = "UiLabel8"
        Me.UiLabel8.Size = New System.Drawing.Size(86, 23)
        Me.UiLabel8.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel8.TabIndex = 108
        Me.UiLabel8.Text = "ID"
        Me.UiLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel8.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UC_Device
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.UiTitlePanel1)
        Me.DoubleBuffered = True
        Me.Name = "UC_Device"
        Me.Size = New System.Drawing.Size(334, 382)
        Me.UiTitlePanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UiTitlePanel1 As Sunny.UI.UITitlePanel
    Friend WithEvents UiComboBox1 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents UiTextBox0 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox1 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UiLabel3 As Sunny.UI.UILabel
    Private WithEvents UiSymbolButton2 As Sunny.UI.UISymbolButton
    Private WithEvents uiSymbolButton1 As Sunny.UI.UISymbolButton
    Friend WithEvents UiIntegerUpDown1 As Sunny.UI.UIIntegerUpDown
    Public WithEvents UiSwitch1 As Sunny.UI.UISwitch
    Private WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents UiIntegerUpDown2 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiipTextBox1 As Sunny.UI.UIIPTextBox
    Friend WithEvents UiLabel5 As Sunny.UI.UILabel
    Friend WithEvents UiLabel6 As Sunny.UI.UILabel
    Friend WithEvents UiLabel7 As Sunny.UI.UILabel
    Friend WithEvents UiLabel4 As Sunny.UI.UILabel
    Private WithEvents UiSymbolButton4 As Sunny.UI.UISymbolButton
    Friend WithEvents UiLabel9 As Sunny.UI.UILabel
    Friend WithEvents UiLabel8 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox3 As Sunny.UI.UIComboBox
    Friend WithEvents UiComboBox2 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel11 As Sunny.UI.UILabel
    Friend WithEvents UiLabel10 As Sunny.UI.UILabel
End Class
