<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_PortSet
    Inherits Sunny.UI.UIPage

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_PortSet))
        Me.UiFlowLayoutPanel1 = New Sunny.UI.UIFlowLayoutPanel()
        Me.UiPanel1 = New Sunny.UI.UIPanel()
        Me.UiTitlePanel6 = New Sunny.UI.UITitlePanel()
        Me.UiipTextBox3 = New Sunny.UI.UIIPTextBox()
        Me.UiipTextBox2 = New Sunny.UI.UIIPTextBox()
        Me.UiipTextBox1 = New Sunny.UI.UIIPTextBox()
        Me.UiLabel16 = New Sunny.UI.UILabel()
        Me.UiLabel17 = New Sunny.UI.UILabel()
        Me.UiLabel18 = New Sunny.UI.UILabel()
        Me.UiTitlePanel3 = New Sunny.UI.UITitlePanel()
        Me.UiComboBox7 = New Sunny.UI.UIComboBox()
        Me.UiLabel7 = New Sunny.UI.UILabel()
        Me.UiComboBox8 = New Sunny.UI.UIComboBox()
        Me.UiLabel8 = New Sunny.UI.UILabel()
        Me.UiComboBox9 = New Sunny.UI.UIComboBox()
        Me.UiLabel9 = New Sunny.UI.UILabel()
        Me.UiTitlePanel5 = New Sunny.UI.UITitlePanel()
        Me.UiComboBox15 = New Sunny.UI.UIComboBox()
        Me.UiLabel15 = New Sunny.UI.UILabel()
        Me.UiTitlePanel1 = New Sunny.UI.UITitlePanel()
        Me.UiComboBox4 = New Sunny.UI.UIComboBox()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.UiComboBox5 = New Sunny.UI.UIComboBox()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.UiComboBox6 = New Sunny.UI.UIComboBox()
        Me.UiLabel6 = New Sunny.UI.UILabel()
        Me.UiTitlePanel4 = New Sunny.UI.UITitlePanel()
        Me.UiComboBox10 = New Sunny.UI.UIComboBox()
        Me.UiLabel10 = New Sunny.UI.UILabel()
        Me.UiComboBox11 = New Sunny.UI.UIComboBox()
        Me.UiLabel11 = New Sunny.UI.UILabel()
        Me.UiComboBox12 = New Sunny.UI.UIComboBox()
        Me.UiLabel12 = New Sunny.UI.UILabel()
        Me.UiTitlePanel2 = New Sunny.UI.UITitlePanel()
        Me.UiComboBox3 = New Sunny.UI.UIComboBox()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiComboBox2 = New Sunny.UI.UIComboBox()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.UiComboBox1 = New Sunny.UI.UIComboBox()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiTextBox1 = New Sunny.UI.UITextBox()
        Me.UiFlowLayoutPanel1.SuspendLayout()
        Me.UiPanel1.SuspendLayout()
        Me.UiTitlePanel6.SuspendLayout()
        Me.UiTitlePanel3.SuspendLayout()
        Me.UiTitlePanel5.SuspendLayout()
        Me.UiTitlePanel1.SuspendLayout()
        Me.UiTitlePanel4.SuspendLayout()
        Me.UiTitlePanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiFlowLayoutPanel1
        '
        Me.UiFlowLayoutPanel1.Controls.Add(Me.UiPanel1)
        Me.UiFlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiFlowLayoutPanel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiFlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.UiFlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiFlowLayoutPanel1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiFlowLayoutPanel1.Name = "UiFlowLayoutPanel1"
        Me.UiFlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(2)
        Me.UiFlowLayoutPanel1.ShowText = False
        Me.UiFlowLayoutPanel1.Size = New System.Drawing.Size(976, 581)
        Me.UiFlowLayoutPanel1.TabIndex = 3
        Me.UiFlowLayoutPanel1.Text = "UiFlowLayoutPanel1"
        Me.UiFlowLayoutPanel1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiFlowLayoutPanel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiPanel1
        '
        Me.UiPanel1.Controls.Add(Me.UiTitlePanel6)
        Me.UiPanel1.Controls.Add(Me.UiTitlePanel3)
        Me.UiPanel1.Controls.Add(Me.UiTitlePanel5)
        Me.UiPanel1.Controls.Add(Me.UiTitlePanel1)
        Me.UiPanel1.Controls.Add(Me.UiTitlePanel4)
        Me.UiPanel1.Controls.Add(Me.UiTitlePanel2)
        Me.UiPanel1.Controls.Add(Me.UiTextBox1)
        Me.UiPanel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel1.Location = New System.Drawing.Point(0, 2)
        Me.UiPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel1.Name = "UiPanel1"
        Me.UiPanel1.Size = New System.Drawing.Size(971, 482)
        Me.UiPanel1.TabIndex = 3
        Me.UiPanel1.Text = Nothing
        Me.UiPanel1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTitlePanel6
        '
        Me.UiTitlePanel6.Controls.Add(Me.UiipTextBox3)
        Me.UiTitlePanel6.Controls.Add(Me.UiipTextBox2)
        Me.UiTitlePanel6.Controls.Add(Me.UiipTextBox1)
        Me.UiTitlePanel6.Controls.Add(Me.UiLabel16)
        Me.UiTitlePanel6.Controls.Add(Me.UiLabel17)
        Me.UiTitlePanel6.Controls.Add(Me.UiLabel18)
        Me.UiTitlePanel6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTitlePanel6.Location = New System.Drawing.Point(651, 224)
        Me.UiTitlePanel6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTitlePanel6.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiTitlePanel6.Name = "UiTitlePanel6"
        Me.UiTitlePanel6.Padding = New System.Windows.Forms.Padding(0, 35, 0, 0)
        Me.UiTitlePanel6.ShowText = False
        Me.UiTitlePanel6.Size = New System.Drawing.Size(312, 206)
        Me.UiTitlePanel6.TabIndex = 6
        Me.UiTitlePanel6.Text = "以太网口"
        Me.UiTitlePanel6.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTitlePanel6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiipTextBox3
        '
        Me.UiipTextBox3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiipTextBox3.Location = New System.Drawing.Point(125, 142)
        Me.UiipTextBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiipTextBox3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiipTextBox3.Name = "UiipTextBox3"
        Me.UiipTextBox3.Padding = New System.Windows.Forms.Padding(1)
        Me.UiipTextBox3.ShowText = False
        Me.UiipTextBox3.Size = New System.Drawing.Size(167, 29)
        Me.UiipTextBox3.TabIndex = 7
        Me.UiipTextBox3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiipTextBox3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiipTextBox2
        '
        Me.UiipTextBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiipTextBox2.Location = New System.Drawing.Point(125, 102)
        Me.UiipTextBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiipTextBox2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiipTextBox2.Name = "UiipTextBox2"
        Me.UiipTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.UiipTextBox2.ShowText = False
        Me.UiipTextBox2.Size = New System.Drawing.Size(167, 29)
        Me.UiipTextBox2.TabIndex = 7
        Me.UiipTextBox2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiipTextBox2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiipTextBox1
        '
        Me.UiipTextBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiipTextBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UiipTextBox1.Location = New System.Drawing.Point(125, 62)
        Me.UiipTextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiipTextBox1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiipTextBox1.Name = "UiipTextBox1"
        Me.UiipTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.UiipTextBox1.ShowText = False
        Me.UiipTextBox1.Size = New System.Drawing.Size(167, 29)
        Me.UiipTextBox1.TabIndex = 7
        Me.UiipTextBox1.Text = "192.168.10.144"
        Me.UiipTextBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiipTextBox1.Value = CType(resources.GetObject("UiipTextBox1.Value"), System.Net.IPAddress)
        Me.UiipTextBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel16
        '
        Me.UiLabel16.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel16.Location = New System.Drawing.Point(17, 142)
        Me.UiLabel16.Name = "UiLabel16"
        Me.UiLabel16.Size = New System.Drawing.Size(91, 23)
        Me.UiLabel16.TabIndex = 106
        Me.UiLabel16.Text = "网关"
        Me.UiLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel16.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel17
        '
        Me.UiLabel17.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel17.Location = New System.Drawing.Point(17, 102)
        Me.UiLabel17.Name = "UiLabel17"
        Me.UiLabel17.Size = New System.Drawing.Size(101, 23)
        Me.UiLabel17.TabIndex = 106
        Me.UiLabel17.Text = "子网掩码"
        Me.UiLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel17.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel18
        '
        Me.UiLabel18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel18.Location = New System.Drawing.Point(17, 62)
        Me.UiLabel18.Name = "UiLabel18"
        Me.UiLabel18.Size = New System.Drawing.Size(91, 23)
        Me.UiLabel18.TabIndex = 106
        Me.UiLabel18.Text = "IP"
        Me.UiLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel18.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTitlePanel3
        '
        Me.UiTitlePanel3.Controls.Add(Me.UiComboBox7)
        Me.UiTitlePanel3.Controls.Add(Me.UiLabel7)
        Me.UiTitlePanel3.Controls.Add(Me.UiComboBox8)
        Me.UiTitlePanel3.Controls.Add(Me.UiLabel8)
        Me.UiTitlePanel3.Controls.Add(Me.UiComboBox9)
        Me.UiTitlePanel3.Controls.Add(Me.UiLabel9)
        Me.UiTitlePanel3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTitlePanel3.Location = New System.Drawing.Point(651, 4)
        Me.UiTitlePanel3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTitlePanel3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiTitlePanel3.Name = "UiTitlePanel3"
        Me.UiTitlePanel3.Padding = New System.Windows.Forms.Padding(0, 35, 0, 0)
        Me.UiTitlePanel3.ShowText = False
        Me.UiTitlePanel3.Size = New System.Drawing.Size(312, 206)
        Me.UiTitlePanel3.TabIndex = 6
        Me.UiTitlePanel3.Text = "RS485-3"
        Me.UiTitlePanel3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTitlePanel3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox7
        '
        Me.UiComboBox7.DataSource = Nothing
        Me.UiComboBox7.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox7.FillColor = System.Drawing.Color.White
        Me.UiComboBox7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox7.Location = New System.Drawing.Point(125, 142)
        Me.UiComboBox7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox7.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox7.Name = "UiComboBox7"
        Me.UiComboBox7.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox7.Size = New System.Drawing.Size(167, 29)
        Me.UiComboBox7.TabIndex = 107
        Me.UiComboBox7.TextAlignment = System.Drawing.ContentAlignment.BottomLeft
        Me.UiComboBox7.Watermark = ""
        Me.UiComboBox7.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel7
        '
        Me.UiLabel7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel7.Location = New System.Drawing.Point(17, 145)
        Me.UiLabel7.Name = "UiLabel7"
        Me.UiLabel7.Size = New System.Drawing.Size(91, 23)
        Me.UiLabel7.TabIndex = 106
        Me.UiLabel7.Text = "校验位"
        Me.UiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel7.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox8
        '
        Me.UiComboBox8.DataSource = Nothing
        Me.UiComboBox8.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox8.FillColor = System.Drawing.Color.White
        Me.UiComboBox8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox8.Location = New System.Drawing.Point(125, 102)
        Me.UiComboBox8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox8.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox8.Name = "UiComboBox8"
        Me.UiComboBox8.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox8.Size = New System.Drawing.Size(167, 29)
        Me.UiComboBox8.TabIndex = 107
        Me.UiComboBox8.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox8.Watermark = ""
        Me.UiComboBox8.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel8
        '
        Me.UiLabel8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel8.Location = New System.Drawing.Point(17, 105)
        Me.UiLabel8.Name = "UiLabel8"
        Me.UiLabel8.Size = New System.Drawing.Size(91, 23)
        Me.UiLabel8.TabIndex = 106
        Me.UiLabel8.Text = "停止位"
        Me.UiLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel8.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox9
        '
        Me.UiComboBox9.DataSource = Nothing
        Me.UiComboBox9.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox9.FillColor = System.Drawing.Color.White
        Me.UiComboBox9.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox9.Location = New System.Drawing.Point(125, 62)
        Me.UiComboBox9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox9.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox9.Name = "UiComboBox9"
        Me.UiComboBox9.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox9.Size = New System.Drawing.Size(167, 29)
        Me.UiComboBox9.TabIndex = 107
        Me.UiComboBox9.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox9.Watermark = ""
        Me.UiComboBox9.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel9
        '
        Me.UiLabel9.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel9.Location = New System.Drawing.Point(17, 65)
        Me.UiLabel9.Name = "UiLabel9"
        Me.UiLabel9.Size = New System.Drawing.Size(91, 23)
        Me.UiLabel9.TabIndex = 106
        Me.UiLabel9.Text = "波特率"
        Me.UiLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel9.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTitlePanel5
        '
        Me.UiTitlePanel5.Controls.Add(Me.UiComboBox15)
        Me.UiTitlePanel5.Controls.Add(Me.UiLabel15)
        Me.UiTitlePanel5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTitlePanel5.Location = New System.Drawing.Point(328, 224)
        Me.UiTitlePanel5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTitlePanel5.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiTitlePanel5.Name = "UiTitlePanel5"
        Me.UiTitlePanel5.Padding = New System.Windows.Forms.Padding(0, 35, 0, 0)
        Me.UiTitlePanel5.ShowText = False
        Me.UiTitlePanel5.Size = New System.Drawing.Size(312, 206)
        Me.UiTitlePanel5.TabIndex = 6
        Me.UiTitlePanel5.Text = "CAN"
        Me.UiTitlePanel5.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTitlePanel5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox15
        '
        Me.UiComboBox15.DataSource = Nothing
        Me.UiComboBox15.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox15.FillColor = System.Drawing.Color.White
        Me.UiComboBox15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox15.Location = New System.Drawing.Point(125, 62)
        Me.UiComboBox15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox15.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox15.Name = "UiComboBox15"
        Me.UiComboBox15.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox15.Size = New System.Drawing.Size(167, 29)
        Me.UiComboBox15.TabIndex = 107
        Me.UiComboBox15.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox15.Watermark = ""
        Me.UiComboBox15.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel15
        '
        Me.UiLabel15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel15.Location = New System.Drawing.Point(17, 62)
        Me.UiLabel15.Name = "UiLabel15"
        Me.UiLabel15.Size = New System.Drawing.Size(91, 23)
        Me.UiLabel15.TabIndex = 106
        Me.UiLabel15.Text = "波特率"
        Me.UiLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel15.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTitlePanel1
        '
        Me.UiTitlePanel1.Controls.Add(Me.UiComboBox4)
        Me.UiTitlePanel1.Controls.Add(Me.UiLabel4)
        Me.UiTitlePanel1.Controls.Add(Me.UiComboBox5)
        Me.UiTitlePanel1.Controls.Add(Me.UiLabel5)
        Me.UiTitlePanel1.Controls.Add(Me.UiComboBox6)
        Me.UiTitlePanel1.Controls.Add(Me.UiLabel6)
        Me.UiTitlePanel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTitlePanel1.Location = New System.Drawing.Point(328, 4)
        Me.UiTitlePanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTitlePanel1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiTitlePanel1.Name = "UiTitlePanel1"
        Me.UiTitlePanel1.Padding = New System.Windows.Forms.Padding(0, 35, 0, 0)
        Me.UiTitlePanel1.ShowText = False
        Me.UiTitlePanel1.Size = New System.Drawing.Size(312, 206)
        Me.UiTitlePanel1.TabIndex = 6
        Me.UiTitlePanel1.Text = "RS485-2"
        Me.UiTitlePanel1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTitlePanel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox4
        '
        Me.UiComboBox4.DataSource = Nothing
        Me.UiComboBox4.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox4.FillColor = System.Drawing.Color.White
        Me.UiComboBox4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox4.Location = New System.Drawing.Point(125, 142)
        Me.UiComboBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox4.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox4.Name = "UiComboBox4"
        Me.UiComboBox4.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox4.Size = New System.Drawing.Size(167, 29)
        Me.UiComboBox4.TabIndex = 107
        Me.UiComboBox4.TextAlignment = System.Drawing.ContentAlignment.BottomLeft
        Me.UiComboBox4.Watermark = ""
        Me.UiComboBox4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel4
        '
        Me.UiLabel4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel4.Location = New System.Drawing.Point(17, 145)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(91, 23)
        Me.UiLabel4.TabIndex = 106
        Me.UiLabel4.Text = "校验位"
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox5
        '
        Me.UiComboBox5.DataSource = Nothing
        Me.UiComboBox5.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox5.FillColor = System.Drawing.Color.White
        Me.UiComboBox5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox5.Location = New System.Drawing.Point(125, 102)
        Me.UiComboBox5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox5.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox5.Name = "UiComboBox5"
        Me.UiComboBox5.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox5.Size = New System.Drawing.Size(167, 29)
        Me.UiComboBox5.TabIndex = 107
        Me.UiComboBox5.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox5.Watermark = ""
        Me.UiComboBox5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel5
        '
        Me.UiLabel5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel5.Location = New System.Drawing.Point(17, 105)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Size = New System.Drawing.Size(91, 23)
        Me.UiLabel5.TabIndex = 106
        Me.UiLabel5.Text = "停止位"
        Me.UiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox6
        '
        Me.UiComboBox6.DataSource = Nothing
        Me.UiComboBox6.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox6.FillColor = System.Drawing.Color.White
        Me.UiComboBox6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox6.Location = New System.Drawing.Point(125, 62)
        Me.UiComboBox6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox6.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox6.Name = "UiComboBox6"
        Me.UiComboBox6.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox6.Size = New System.Drawing.Size(167, 29)
        Me.UiComboBox6.TabIndex = 107
        Me.UiComboBox6.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox6.Watermark = ""
        Me.UiComboBox6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel6
        '
        Me.UiLabel6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel6.Location = New System.Drawing.Point(17, 65)
        Me.UiLabel6.Name = "UiLabel6"
        Me.UiLabel6.Size = New System.Drawing.Size(91, 23)
        Me.UiLabel6.TabIndex = 106
        Me.UiLabel6.Text = "波特率"
        Me.UiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTitlePanel4
        '
        Me.UiTitlePanel4.Controls.Add(Me.UiComboBox10)
        Me.UiTitlePanel4.Controls.Add(Me.UiLabel10)
        Me.UiTitlePanel4.Controls.Add(Me.UiComboBox11)
        Me.UiTitlePanel4.Controls.Add(Me.UiLabel11)
        Me.UiTitlePanel4.Controls.Add(Me.UiComboBox12)
        Me.UiTitlePanel4.Controls.Add(Me.UiLabel12)
        Me.UiTitlePanel4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTitlePanel4.Location = New System.Drawing.Point(5, 224)
        Me.UiTitlePanel4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTitlePanel4.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiTitlePanel4.Name = "UiTitlePanel4"
        Me.UiTitlePanel4.Padding = New System.Windows.Forms.Padding(0, 35, 0, 0)
        Me.UiTitlePanel4.ShowText = False
        Me.UiTitlePanel4.Size = New System.Drawing.Size(312, 206)
        Me.UiTitlePanel4.TabIndex = 6
        Me.UiTitlePanel4.Text = "RS485-4"
        Me.UiTitlePanel4.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTitlePanel4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox10
        '
        Me.UiComboBox10.DataSource = Nothing
        Me.UiComboBox10.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox10.FillColor = System.Drawing.Color.White
        Me.UiComboBox10.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox10.Location = New System.Drawing.Point(125, 142)
        Me.UiComboBox10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox10.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox10.Name = "UiComboBox10"
        Me.UiComboBox10.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox10.Size = New System.Drawing.Size(167, 29)
        Me.UiComboBox10.TabIndex = 107
        Me.UiComboBox10.TextAlignment = System.Drawing.ContentAlignment.BottomLeft
        Me.UiComboBox10.Watermark = ""
        Me.UiComboBox10.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel10
        '
        Me.UiLabel10.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel10.Location = New System.Drawing.Point(17, 142)
        Me.UiLabel10.Name = "UiLabel10"
        Me.UiLabel10.Size = New System.Drawing.Size(91, 23)
        Me.UiLabel10.TabIndex = 106
        Me.UiLabel10.Text = "校验位"
        Me.UiLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel10.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox11
        '
        Me.UiComboBox11.DataSource = Nothing
        Me.UiComboBox11.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox11.FillColor = System.Drawing.Color.White
        Me.UiComboBox11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox11.Location = New System.Drawing.Point(125, 102)
        Me.UiComboBox11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox11.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox11.Name = "UiComboBox11"
        Me.UiComboBox11.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox11.Size = New System.Drawing.Size(167, 29)
        Me.UiComboBox11.TabIndex = 107
        Me.UiComboBox11.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox11.Watermark = ""
        Me.UiComboBox11.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel11
        '
        Me.UiLabel11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel11.Location = New System.Drawing.Point(17, 102)
        Me.UiLabel11.Name = "UiLabel11"
        Me.UiLabel11.Size = New System.Drawing.Size(91, 23)
        Me.UiLabel11.TabIndex = 106
        Me.UiLabel11.Text = "停止位"
        Me.UiLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel11.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox12
        '
        Me.UiComboBox12.DataSource = Nothing
        Me.UiComboBox12.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox12.FillColor = System.Drawing.Color.White
        Me.UiComboBox12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox12.Location = New System.Drawing.Point(125, 62)
        Me.UiComboBox12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox12.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox12.Name = "UiComboBox12"
        Me.UiComboBox12.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox12.Size = New System.Drawing.Size(167, 29)
        Me.UiComboBox12.TabIndex = 107
        Me.UiComboBox12.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox12.Watermark = ""
        Me.UiComboBox12.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel12
        '
        Me.UiLabel12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel12.Location = New System.Drawing.Point(17, 62)
        Me.UiLabel12.Name = "UiLabel12"
        Me.UiLabel12.Size = New System.Drawing.Size(91, 23)
        Me.UiLabel12.TabIndex = 106
        Me.UiLabel12.Text = "波特率"
        Me.UiLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel12.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTitlePanel2
        '
        Me.UiTitlePanel2.Controls.Add(Me.UiComboBox3)
        Me.UiTitlePanel2.Controls.Add(Me.UiLabel3)
        Me.UiTitlePanel2.Controls.Add(Me.UiComboBox2)
        Me.UiTitlePanel2.Controls.Add(Me.UiLabel2)
        Me.UiTitlePanel2.Controls.Add(Me.UiComboBox1)
        Me.UiTitlePanel2.Controls.Add(Me.UiLabel1)
        Me.UiTitlePanel2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTitlePanel2.Location = New System.Drawing.Point(5, 4)
        Me.UiTitlePanel2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTitlePanel2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiTitlePanel2.Name = "UiTitlePanel2"
        Me.UiTitlePanel2.Padding = New System.Windows.Forms.Padding(0, 35, 0, 0)
        Me.UiTitlePanel2.ShowText = False
        Me.UiTitlePanel2.Size = New System.Drawing.Size(312, 206)
        Me.UiTitlePanel2.TabIndex = 6
        Me.UiTitlePanel2.Text = "RS485-1"
        Me.UiTitlePanel2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTitlePanel2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox3
        '
        Me.UiComboBox3.DataSource = Nothing
        Me.UiComboBox3.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox3.FillColor = System.Drawing.Color.White
        Me.UiComboBox3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox3.Location = New System.Drawing.Point(125, 142)
        Me.UiComboBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox3.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox3.Name = "UiComboBox3"
        Me.UiComboBox3.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox3.Size = New System.Drawing.Size(167, 29)
        Me.UiComboBox3.TabIndex = 107
        Me.UiComboBox3.TextAlignment = System.Drawing.ContentAlignment.BottomLeft
        Me.UiComboBox3.Watermark = ""
        Me.UiComboBox3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel3
        '
        Me.UiLabel3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel3.Location = New System.Drawing.Point(17, 145)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(91, 23)
        Me.UiLabel3.TabIndex = 106
        Me.UiLabel3.Text = "校验位"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox2
        '
        Me.UiComboBox2.DataSource = Nothing
        Me.UiComboBox2.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox2.FillColor = System.Drawing.Color.White
        Me.UiComboBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox2.Location = New System.Drawing.Point(125, 102)
        Me.UiComboBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox2.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox2.Name = "UiComboBox2"
        Me.UiComboBox2.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox2.Size = New System.Drawing.Size(167, 29)
        Me.UiComboBox2.TabIndex = 107
        Me.UiComboBox2.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox2.Watermark = ""
        Me.UiComboBox2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel2
        '
        Me.UiLabel2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel2.Location = New System.Drawing.Point(17, 105)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(91, 23)
        Me.UiLabel2.TabIndex = 106
        Me.UiLabel2.Text = "停止位"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox1
        '
        Me.UiComboBox1.DataSource = Nothing
        Me.UiComboBox1.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox1.FillColor = System.Drawing.Color.White
        Me.UiComboBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox1.Location = New System.Drawing.Point(125, 62)
        Me.UiComboBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox1.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox1.Name = "UiComboBox1"
        Me.UiComboBox1.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox1.Size = New System.Drawing.Size(167, 29)
        Me.UiComboBox1.TabIndex = 107
        Me.UiComboBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox1.Watermark = ""
        Me.UiComboBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel1
        '
        Me.UiLabel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel1.Location = New System.Drawing.Point(17, 65)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(91, 23)
        Me.UiLabel1.TabIndex = 106
        Me.UiLabel1.Text = "波特率"
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox1
        '
        Me.UiTextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox1.DoubleValue = 123.0R
        Me.UiTextBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox1.IntValue = 123
        Me.UiTextBox1.Location = New System.Drawing.Point(671, 400)
        Me.UiTextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox1.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox1.Name = "UiTextBox1"
        Me.UiTextBox1.ShowText = False
        Me.UiTextBox1.Size = New System.Drawing.Size(31, 27)
        Me.UiTextBox1.TabIndex = 7
        Me.UiTextBox1.Text = "123"
        Me.UiTextBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox1.Watermark = ""
        Me.UiTextBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Frm_PortSet
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(976, 581)
        Me.Controls.Add(Me.UiFlowLayoutPanel1)
        Me.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Name = "Frm_PortSet"
        Me.Text = "Frm_PortSet"
        Me.TitleFont = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiFlowLayoutPanel1.ResumeLayout(False)
        Me.UiPanel1.ResumeLayout(False)
        Me.UiTitlePanel6.ResumeLayout(False)
        Me.UiTitlePanel3.ResumeLayout(False)
        Me.UiTitlePanel5.ResumeLayout(False)
        Me.UiTitlePanel1.ResumeLayout(False)
        Me.UiTitlePanel4.ResumeLayout(False)
        Me.UiTitlePanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiFlowLayoutPanel1 As Sunny.UI.UIFlowLayoutPanel
    Friend WithEvents UiPanel1 As Sunny.UI.UIPanel
    Friend WithEvents UiTitlePanel2 As Sunny.UI.UITitlePanel
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox3 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel3 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox2 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox1 As Sunny.UI.UIComboBox
    Friend WithEvents UiTitlePanel3 As Sunny.UI.UITitlePanel
    Friend WithEvents UiComboBox7 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel7 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox8 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel8 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox9 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel9 As Sunny.UI.UILabel
    Friend WithEvents UiTitlePanel1 As Sunny.UI.UITitlePanel
    Friend WithEvents UiComboBox4 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel4 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox5 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel5 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox6 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel6 As Sunny.UI.UILabel
    Friend WithEvents UiTitlePanel6 As Sunny.UI.UITitlePanel
    Friend WithEvents UiLabel16 As Sunny.UI.UILabel
    Friend WithEvents UiLabel17 As Sunny.UI.UILabel
    Friend WithEvents UiLabel18 As Sunny.UI.UILabel
    Friend WithEvents UiTitlePanel5 As Sunny.UI.UITitlePanel
    Friend WithEvents UiComboBox15 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel15 As Sunny.UI.UILabel
    Friend WithEvents UiTitlePanel4 As Sunny.UI.UITitlePanel
    Friend WithEvents UiComboBox10 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel10 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox11 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel11 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox12 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel12 As Sunny.UI.UILabel
    Friend WithEvents UiipTextBox1 As Sunny.UI.UIIPTextBox
    Friend WithEvents UiipTextBox3 As Sunny.UI.UIIPTextBox
    Friend WithEvents UiipTextBox2 As Sunny.UI.UIIPTextBox
    Friend WithEvents UiTextBox1 As Sunny.UI.UITextBox
End Class
