Partial Class Frm_Home
    Inherits Sunny.UI.UIPage

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UiPanel1 = New Sunny.UI.UIPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.UiLine1 = New Sunny.UI.UILine()
        Me.Pic_Charge = New System.Windows.Forms.PictureBox()
        Me.pic_H2O2 = New System.Windows.Forms.PictureBox()
        Me.Pic6 = New System.Windows.Forms.PictureBox()
        Me.Pic5 = New System.Windows.Forms.PictureBox()
        Me.pic15 = New System.Windows.Forms.PictureBox()
        Me.Pic4 = New System.Windows.Forms.PictureBox()
        Me.pic14 = New System.Windows.Forms.PictureBox()
        Me.Pic3 = New System.Windows.Forms.PictureBox()
        Me.pic13 = New System.Windows.Forms.PictureBox()
        Me.Pic2 = New System.Windows.Forms.PictureBox()
        Me.pic12 = New System.Windows.Forms.PictureBox()
        Me.pic11 = New System.Windows.Forms.PictureBox()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.UiFlowLayoutPanel1 = New Sunny.UI.UIFlowLayoutPanel()
        Me.UiPanel2 = New Sunny.UI.UIPanel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.UiSymbolButton4 = New Sunny.UI.UISymbolButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.UiSymbolButton3 = New Sunny.UI.UISymbolButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.UiSymbolButton2 = New Sunny.UI.UISymbolButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.UiSymbolButton1 = New Sunny.UI.UISymbolButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UiPanel12 = New Sunny.UI.UIPanel()
        Me.pnl10 = New System.Windows.Forms.Panel()
        Me.UiLine38 = New Sunny.UI.UILine()
        Me.UiLine39 = New Sunny.UI.UILine()
        Me.UiLine40 = New Sunny.UI.UILine()
        Me.UiLine41 = New Sunny.UI.UILine()
        Me.UiPanel15 = New Sunny.UI.UIPanel()
        Me.pnl13 = New System.Windows.Forms.Panel()
        Me.UiLine50 = New Sunny.UI.UILine()
        Me.UiLine51 = New Sunny.UI.UILine()
        Me.UiLine52 = New Sunny.UI.UILine()
        Me.UiLine53 = New Sunny.UI.UILine()
        Me.UiPanel14 = New Sunny.UI.UIPanel()
        Me.pnl12 = New System.Windows.Forms.Panel()
        Me.UiLine46 = New Sunny.UI.UILine()
        Me.UiLine47 = New Sunny.UI.UILine()
        Me.UiLine48 = New Sunny.UI.UILine()
        Me.UiLine49 = New Sunny.UI.UILine()
        Me.UiPanel13 = New Sunny.UI.UIPanel()
        Me.pnl11 = New System.Windows.Forms.Panel()
        Me.UiLine42 = New Sunny.UI.UILine()
        Me.UiLine43 = New Sunny.UI.UILine()
        Me.UiLine44 = New Sunny.UI.UILine()
        Me.UiLine45 = New Sunny.UI.UILine()
        Me.UiPanel7 = New Sunny.UI.UIPanel()
        Me.Pnl5 = New System.Windows.Forms.Panel()
        Me.UiLine18 = New Sunny.UI.UILine()
        Me.UiLine19 = New Sunny.UI.UILine()
        Me.UiLine20 = New Sunny.UI.UILine()
        Me.UiLine21 = New Sunny.UI.UILine()
        Me.UiPanel11 = New Sunny.UI.UIPanel()
        Me.pnl9 = New System.Windows.Forms.Panel()
        Me.UiLine34 = New Sunny.UI.UILine()
        Me.UiLine35 = New Sunny.UI.UILine()
        Me.UiLine36 = New Sunny.UI.UILine()
        Me.UiLine37 = New Sunny.UI.UILine()
        Me.UiPanel6 = New Sunny.UI.UIPanel()
        Me.Pnl4 = New System.Windows.Forms.Panel()
        Me.UiLine14 = New Sunny.UI.UILine()
        Me.UiLine15 = New Sunny.UI.UILine()
        Me.UiLine16 = New Sunny.UI.UILine()
        Me.UiLine17 = New Sunny.UI.UILine()
        Me.UiPanel10 = New Sunny.UI.UIPanel()
        Me.pnl8 = New System.Windows.Forms.Panel()
        Me.UiLine30 = New Sunny.UI.UILine()
        Me.UiLine31 = New Sunny.UI.UILine()
        Me.UiLine32 = New Sunny.UI.UILine()
        Me.UiLine33 = New Sunny.UI.UILine()
        Me.UiPanel5 = New Sunny.UI.UIPanel()
        Me.Pnl3 = New System.Windows.Forms.Panel()
        Me.UiLine10 = New Sunny.UI.UILine()
        Me.UiLine11 = New Sunny.UI.UILine()
        Me.UiLine12 = New Sunny.UI.UILine()
        Me.UiLine13 = New Sunny.UI.UILine()
        Me.UiPanel9 = New Sunny.UI.UIPanel()
        Me.pnl7 = New System.Windows.Forms.Panel()
        Me.UiLine26 = New Sunny.UI.UILine()
        Me.UiLine27 = New Sunny.UI.UILine()
        Me.UiLine28 = New Sunny.UI.UILine()
        Me.UiLine29 = New Sunny.UI.UILine()
        Me.UiPanel4 = New Sunny.UI.UIPanel()
        Me.Pnl2 = New System.Windows.Forms.Panel()
        Me.UiLine6 = New Sunny.UI.UILine()
        Me.UiLine7 = New Sunny.UI.UILine()
        Me.UiLine8 = New Sunny.UI.UILine()
        Me.UiLine9 = New Sunny.UI.UILine()
        Me.UiPanel8 = New Sunny.UI.UIPanel()
        Me.pnl6 = New System.Windows.Forms.Panel()
        Me.UiLine22 = New Sunny.UI.UILine()
        Me.UiLine23 = New Sunny.UI.UILine()
        Me.UiLine24 = New Sunny.UI.UILine()
        Me.UiLine25 = New Sunny.UI.UILine()
        Me.UiPanel3 = New Sunny.UI.UIPanel()
        Me.Pnl1 = New System.Windows.Forms.Panel()
        Me.UiLine5 = New Sunny.UI.UILine()
        Me.UiLine4 = New Sunny.UI.UILine()
        Me.UiLine3 = New Sunny.UI.UILine()
        Me.UiLine2 = New Sunny.UI.UILine()
        Me.UiPanel1.SuspendLayout()
        CType(Me.Pic_Charge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_H2O2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiFlowLayoutPanel1.SuspendLayout()
        Me.UiPanel2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiPanel12.SuspendLayout()
        Me.UiPanel15.SuspendLayout()
        Me.UiPanel14.SuspendLayout()
        Me.UiPanel13.SuspendLayout()
        Me.UiPanel7.SuspendLayout()
        Me.UiPanel11.SuspendLayout()
        Me.UiPanel6.SuspendLayout()
        Me.UiPanel10.SuspendLayout()
        Me.UiPanel5.SuspendLayout()
        Me.UiPanel9.SuspendLayout()
        Me.UiPanel4.SuspendLayout()
        Me.UiPanel8.SuspendLayout()
        Me.UiPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiPanel1
        '
        Me.UiPanel1.Controls.Add(Me.Label10)
        Me.UiPanel1.Controls.Add(Me.UiLine1)
        Me.UiPanel1.Controls.Add(Me.Pic_Charge)
        Me.UiPanel1.Controls.Add(Me.pic_H2O2)
        Me.UiPanel1.Controls.Add(Me.Pic6)
        Me.UiPanel1.Controls.Add(Me.Pic5)
        Me.UiPanel1.Controls.Add(Me.pic15)
        Me.UiPanel1.Controls.Add(Me.Pic4)
        Me.UiPanel1.Controls.Add(Me.pic14)
        Me.UiPanel1.Controls.Add(Me.Pic3)
        Me.UiPanel1.Controls.Add(Me.pic13)
        Me.UiPanel1.Controls.Add(Me.Pic2)
        Me.UiPanel1.Controls.Add(Me.pic12)
        Me.UiPanel1.Controls.Add(Me.pic11)
        Me.UiPanel1.Controls.Add(Me.Pic1)
        Me.UiPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiPanel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel1.Location = New System.Drawing.Point(0, 0)
        Me.UiPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel1.Name = "UiPanel1"
        Me.UiPanel1.Radius = 0
        Me.UiPanel1.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiPanel1.Size = New System.Drawing.Size(1262, 47)
        Me.UiPanel1.TabIndex = 4
        Me.UiPanel1.Text = Nothing
        Me.UiPanel1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Silver
        Me.Label10.Location = New System.Drawing.Point(477, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(2, 20)
        Me.Label10.TabIndex = 82
        Me.Label10.Visible = False
        '
        'UiLine1
        '
        Me.UiLine1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiLine1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine1.Location = New System.Drawing.Point(0, 45)
        Me.UiLine1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine1.Name = "UiLine1"
        Me.UiLine1.Size = New System.Drawing.Size(1262, 2)
        Me.UiLine1.TabIndex = 81
        Me.UiLine1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Pic_Charge
        '
        Me.Pic_Charge.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Pic_Charge.Image = My.Resources.Resources.ic_charge
        Me.Pic_Charge.Location = New System.Drawing.Point(246, 5)
        Me.Pic_Charge.Name = "Pic_Charge"
        Me.Pic_Charge.Size = New System.Drawing.Size(51, 36)
        Me.Pic_Charge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic_Charge.TabIndex = 1
        Me.Pic_Charge.TabStop = False
        '
        'pic_H2O2
        '
        Me.pic_H2O2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.pic_H2O2.Image = My.Resources.Resources.ic_batHO
        Me.pic_H2O2.Location = New System.Drawing.Point(189, 5)
        Me.pic_H2O2.Name = "pic_H2O2"
        Me.pic_H2O2.Size = New System.Drawing.Size(51, 36)
        Me.pic_H2O2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pic_H2O2.TabIndex = 1
        Me.pic_H2O2.TabStop = False
        '
        'Pic6
        '
        Me.Pic6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Pic6.Image = My.Resources.Resources.ic_pcs
        Me.Pic6.Location = New System.Drawing.Point(132, 5)
        Me.Pic6.Name = "Pic6"
        Me.Pic6.Size = New System.Drawing.Size(51, 36)
        Me.Pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic6.TabIndex = 1
        Me.Pic6.TabStop = False
        '
        'Pic5
        '
        Me.Pic5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Pic5.Image = My.Resources.Resources.ic_load
        Me.Pic5.Location = New System.Drawing.Point(417, 5)
        Me.Pic5.Name = "Pic5"
        Me.Pic5.Size = New System.Drawing.Size(51, 36)
        Me.Pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic5.TabIndex = 1
        Me.Pic5.TabStop = False
        '
        'pic15
        '
        Me.pic15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.pic15.Image = My.Resources.Resources.cure_qx
        Me.pic15.Location = New System.Drawing.Point(489, 5)
        Me.pic15.Name = "pic15"
        Me.pic15.Size = New System.Drawing.Size(51, 36)
        Me.pic15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pic15.TabIndex = 1
        Me.pic15.TabStop = False
        Me.pic15.Visible = False
        '
        'Pic4
        '
        Me.Pic4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Pic4.Image = My.Resources.Resources.ic_clouds
        Me.Pic4.Location = New System.Drawing.Point(75, 5)
        Me.Pic4.Name = "Pic4"
        Me.Pic4.Size = New System.Drawing.Size(51, 36)
        Me.Pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic4.TabIndex = 1
        Me.Pic4.TabStop = False
        '
        'pic14
        '
        Me.pic14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.pic14.Image = My.Resources.Resources.cure_bt
        Me.pic14.Location = New System.Drawing.Point(725, 5)
        Me.pic14.Name = "pic14"
        Me.pic14.Size = New System.Drawing.Size(51, 36)
        Me.pic14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pic14.TabIndex = 1
        Me.pic14.TabStop = False
        Me.pic14.Visible = False
        '
        'Pic3
        '
        Me.Pic3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Pic3.Image = My.Resources.Resources.ic_mains
        Me.Pic3.Location = New System.Drawing.Point(360, 5)
        Me.Pic3.Name = "Pic3"
        Me.Pic3.Size = New System.Drawing.Size(51, 36)
        Me.Pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic3.TabIndex = 1
        Me.Pic3.TabStop = False
        '
        'pic13
        '
        Me.pic13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.pic13.Image = My.Resources.Resources.cure_yh
        Me.pic13.Location = New System.Drawing.Point(666, 5)
        Me.pic13.Name = "pic13"
        Me.pic13.Size = New System.Drawing.Size(51, 36)
        Me.pic13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pic13.TabIndex = 1
        Me.pic13.TabStop = False
        Me.pic13.Visible = False
        '
        'Pic2
        '
        Me.Pic2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Pic2.Image = My.Resources.Resources.ic_gen
        Me.Pic2.Location = New System.Drawing.Point(303, 5)
        Me.Pic2.Name = "Pic2"
        Me.Pic2.Size = New System.Drawing.Size(51, 36)
        Me.Pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic2.TabIndex = 1
        Me.Pic2.TabStop = False
        '
        'pic12
        '
        Me.pic12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.pic12.Image = My.Resources.Resources.cure_sxzz
        Me.pic12.Location = New System.Drawing.Point(607, 5)
        Me.pic12.Name = "pic12"
        Me.pic12.Size = New System.Drawing.Size(51, 36)
        Me.pic12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pic12.TabIndex = 1
        Me.pic12.TabStop = False
        Me.pic12.Visible = False
        '
        'pic11
        '
        Me.pic11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.pic11.Image = My.Resources.Resources.cure_zz
        Me.pic11.Location = New System.Drawing.Point(548, 5)
        Me.pic11.Name = "pic11"
        Me.pic11.Size = New System.Drawing.Size(51, 36)
        Me.pic11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pic11.TabIndex = 1
        Me.pic11.TabStop = False
        Me.pic11.Visible = False
        '
        'Pic1
        '
        Me.Pic1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Pic1.Image = My.Resources.Resources.ic_pv
        Me.Pic1.Location = New System.Drawing.Point(18, 5)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(51, 36)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic1.TabIndex = 1
        Me.Pic1.TabStop = False
        '
        'UiFlowLayoutPanel1
        '
        Me.UiFlowLayoutPanel1.Controls.Add(Me.UiPanel2)
        Me.UiFlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiFlowLayoutPanel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiFlowLayoutPanel1.Location = New System.Drawing.Point(0, 47)
        Me.UiFlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiFlowLayoutPanel1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiFlowLayoutPanel1.Name = "UiFlowLayoutPanel1"
        Me.UiFlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(15, 2, 2, 2)
        Me.UiFlowLayoutPanel1.ShowText = False
        Me.UiFlowLayoutPanel1.Size = New System.Drawing.Size(1262, 799)
        Me.UiFlowLayoutPanel1.TabIndex = 5
        Me.UiFlowLayoutPanel1.Text = "UiFlowLayoutPanel1"
        Me.UiFlowLayoutPanel1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiFlowLayoutPanel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiPanel2
        '
        Me.UiPanel2.Controls.Add(Me.Panel7)
        Me.UiPanel2.Controls.Add(Me.Panel6)
        Me.UiPanel2.Controls.Add(Me.Panel5)
        Me.UiPanel2.Controls.Add(Me.Panel4)
        Me.UiPanel2.Controls.Add(Me.Label1)
        Me.UiPanel2.Controls.Add(Me.UiPanel12)
        Me.UiPanel2.Controls.Add(Me.UiPanel15)
        Me.UiPanel2.Controls.Add(Me.UiPanel14)
        Me.UiPanel2.Controls.Add(Me.UiPanel13)
        Me.UiPanel2.Controls.Add(Me.UiPanel7)
        Me.UiPanel2.Controls.Add(Me.UiPanel11)
        Me.UiPanel2.Controls.Add(Me.UiPanel6)
        Me.UiPanel2.Controls.Add(Me.UiPanel10)
        Me.UiPanel2.Controls.Add(Me.UiPanel5)
        Me.UiPanel2.Controls.Add(Me.UiPanel9)
        Me.UiPanel2.Controls.Add(Me.UiPanel4)
        Me.UiPanel2.Controls.Add(Me.UiPanel8)
        Me.UiPanel2.Controls.Add(Me.UiPanel3)
        Me.UiPanel2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel2.Location = New System.Drawing.Point(12, 4)
        Me.UiPanel2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel2.Name = "UiPanel2"
        Me.UiPanel2.Size = New System.Drawing.Size(1244, 715)
        Me.UiPanel2.TabIndex = 4
        Me.UiPanel2.Text = Nothing
        Me.UiPanel2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.UiSymbolButton4)
        Me.Panel7.Controls.Add(Me.Label8)
        Me.Panel7.Controls.Add(Me.Label9)
        Me.Panel7.Controls.Add(Me.PictureBox4)
        Me.Panel7.Location = New System.Drawing.Point(704, 594)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(211, 100)
        Me.Panel7.TabIndex = 8
        Me.Panel7.Visible = False
        '
        'UiSymbolButton4
        '
        Me.UiSymbolButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton4.Location = New System.Drawing.Point(182, 4)
        Me.UiSymbolButton4.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton4.Name = "UiSymbolButton4"
        Me.UiSymbolButton4.Size = New System.Drawing.Size(15, 15)
        Me.UiSymbolButton4.Symbol = 261508
        Me.UiSymbolButton4.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton4.SymbolSize = 17
        Me.UiSymbolButton4.TabIndex = 117
        Me.UiSymbolButton4.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton4.Visible = False
        Me.UiSymbolButton4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(74, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(134, 25)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "1000"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.Location = New System.Drawing.Point(74, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(134, 32)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "等效植树量(棵)"
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox4.Image = My.Resources.Resources.ic_savings
        Me.PictureBox4.Location = New System.Drawing.Point(3, 24)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(60, 55)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 1
        Me.PictureBox4.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.UiSymbolButton3)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.PictureBox3)
        Me.Panel6.Location = New System.Drawing.Point(476, 594)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(211, 100)
        Me.Panel6.TabIndex = 8
        Me.Panel6.Visible = False
        '
        'UiSymbolButton3
        '
        Me.UiSymbolButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.Location = New System.Drawing.Point(182, 4)
        Me.UiSymbolButton3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton3.Name = "UiSymbolButton3"
        Me.UiSymbolButton3.Size = New System.Drawing.Size(15, 15)
        Me.UiSymbolButton3.Symbol = 261508
        Me.UiSymbolButton3.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton3.SymbolSize = 17
        Me.UiSymbolButton3.TabIndex = 117
        Me.UiSymbolButton3.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.Visible = False
        Me.UiSymbolButton3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.Location = New System.Drawing.Point(74, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(134, 25)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "1000"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.Location = New System.Drawing.Point(74, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(134, 32)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "等效植树量(棵)"
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox3.Image = My.Resources.Resources.ic_savings
        Me.PictureBox3.Location = New System.Drawing.Point(3, 24)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(60, 55)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.UiSymbolButton2)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.PictureBox2)
        Me.Panel5.Location = New System.Drawing.Point(248, 594)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(211, 100)
        Me.Panel5.TabIndex = 8
        Me.Panel5.Visible = False
        '
        'UiSymbolButton2
        '
        Me.UiSymbolButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton2.Location = New System.Drawing.Point(181, 4)
        Me.UiSymbolButton2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton2.Name = "UiSymbolButton2"
        Me.UiSymbolButton2.Size = New System.Drawing.Size(15, 15)
        Me.UiSymbolButton2.Symbol = 261508
        Me.UiSymbolButton2.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton2.SymbolSize = 17
        Me.UiSymbolButton2.TabIndex = 117
        Me.UiSymbolButton2.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton2.Visible = False
        Me.UiSymbolButton2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(74, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(134, 25)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "1000"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(74, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 32)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "等效植树量(棵)"
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox2.Image = My.Resources.Resources.ic_savings
        Me.PictureBox2.Location = New System.Drawing.Point(3, 24)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 55)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.UiSymbolButton1)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.PictureBox1)
        Me.Panel4.Location = New System.Drawing.Point(20, 594)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(211, 100)
        Me.Panel4.TabIndex = 8
        Me.Panel4.Visible = False
        '
        'UiSymbolButton1
        '
        Me.UiSymbolButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton1.Location = New System.Drawing.Point(181, 4)
        Me.UiSymbolButton1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton1.Name = "UiSymbolButton1"
        Me.UiSymbolButton1.Size = New System.Drawing.Size(15, 15)
        Me.UiSymbolButton1.Symbol = 261508
        Me.UiSymbolButton1.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton1.SymbolSize = 17
        Me.UiSymbolButton1.TabIndex = 117
        Me.UiSymbolButton1.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton1.Visible = False
        Me.UiSymbolButton1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(74, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(134, 25)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "1000"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(74, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 32)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "等效植树量(棵)"
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox1.Image = My.Resources.Resources.ic_savings
        Me.PictureBox1.Location = New System.Drawing.Point(3, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 55)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Lime
        Me.Label1.Location = New System.Drawing.Point(22, 279)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(888, 6)
        Me.Label1.TabIndex = 6
        '
        'UiPanel12
        '
        Me.UiPanel12.Controls.Add(Me.pnl10)
        Me.UiPanel12.Controls.Add(Me.UiLine38)
        Me.UiPanel12.Controls.Add(Me.UiLine39)
        Me.UiPanel12.Controls.Add(Me.UiLine40)
        Me.UiPanel12.Controls.Add(Me.UiLine41)
        Me.UiPanel12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel12.Location = New System.Drawing.Point(734, 281)
        Me.UiPanel12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel12.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel12.Name = "UiPanel12"
        Me.UiPanel12.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiPanel12.Size = New System.Drawing.Size(178, 275)
        Me.UiPanel12.TabIndex = 7
        Me.UiPanel12.Text = Nothing
        Me.UiPanel12.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel12.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'pnl10
        '
        Me.pnl10.AllowDrop = True
        Me.pnl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl10.Location = New System.Drawing.Point(2, 4)
        Me.pnl10.Name = "pnl10"
        Me.pnl10.Size = New System.Drawing.Size(172, 267)
        Me.pnl10.TabIndex = 5
        '
        'UiLine38
        '
        Me.UiLine38.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine38.Dock = System.Windows.Forms.DockStyle.Right
        Me.UiLine38.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine38.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine38.Location = New System.Drawing.Point(174, 4)
        Me.UiLine38.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine38.Name = "UiLine38"
        Me.UiLine38.Size = New System.Drawing.Size(4, 267)
        Me.UiLine38.TabIndex = 3
        Me.UiLine38.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine39
        '
        Me.UiLine39.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine39.Dock = System.Windows.Forms.DockStyle.Left
        Me.UiLine39.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine39.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine39.Location = New System.Drawing.Point(0, 4)
        Me.UiLine39.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine39.Name = "UiLine39"
        Me.UiLine39.Size = New System.Drawing.Size(2, 267)
        Me.UiLine39.TabIndex = 2
        Me.UiLine39.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine40
        '
        Me.UiLine40.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiLine40.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine40.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine40.Location = New System.Drawing.Point(0, 271)
        Me.UiLine40.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine40.Name = "UiLine40"
        Me.UiLine40.Size = New System.Drawing.Size(178, 4)
        Me.UiLine40.TabIndex = 1
        Me.UiLine40.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine41
        '
        Me.UiLine41.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiLine41.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine41.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine41.Location = New System.Drawing.Point(0, 0)
        Me.UiLine41.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine41.Name = "UiLine41"
        Me.UiLine41.Size = New System.Drawing.Size(178, 4)
        Me.UiLine41.TabIndex = 0
        Me.UiLine41.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiPanel15
        '
        Me.UiPanel15.Controls.Add(Me.pnl13)
        Me.UiPanel15.Controls.Add(Me.UiLine50)
        Me.UiPanel15.Controls.Add(Me.UiLine51)
        Me.UiPanel15.Controls.Add(Me.UiLine52)
        Me.UiPanel15.Controls.Add(Me.UiLine53)
        Me.UiPanel15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel15.Location = New System.Drawing.Point(950, 486)
        Me.UiPanel15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel15.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel15.Name = "UiPanel15"
        Me.UiPanel15.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiPanel15.Size = New System.Drawing.Size(281, 218)
        Me.UiPanel15.TabIndex = 7
        Me.UiPanel15.Text = Nothing
        Me.UiPanel15.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel15.Visible = False
        Me.UiPanel15.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'pnl13
        '
        Me.pnl13.AllowDrop = True
        Me.pnl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl13.Location = New System.Drawing.Point(2, 4)
        Me.pnl13.Name = "pnl13"
        Me.pnl13.Size = New System.Drawing.Size(275, 210)
        Me.pnl13.TabIndex = 5
        '
        'UiLine50
        '
        Me.UiLine50.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine50.Dock = System.Windows.Forms.DockStyle.Right
        Me.UiLine50.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine50.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine50.Location = New System.Drawing.Point(277, 4)
        Me.UiLine50.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine50.Name = "UiLine50"
        Me.UiLine50.Size = New System.Drawing.Size(4, 210)
        Me.UiLine50.TabIndex = 3
        Me.UiLine50.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine51
        '
        Me.UiLine51.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine51.Dock = System.Windows.Forms.DockStyle.Left
        Me.UiLine51.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine51.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine51.Location = New System.Drawing.Point(0, 4)
        Me.UiLine51.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine51.Name = "UiLine51"
        Me.UiLine51.Size = New System.Drawing.Size(2, 210)
        Me.UiLine51.TabIndex = 2
        Me.UiLine51.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine52
        '
        Me.UiLine52.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiLine52.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine52.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine52.Location = New System.Drawing.Point(0, 214)
        Me.UiLine52.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine52.Name = "UiLine52"
        Me.UiLine52.Size = New System.Drawing.Size(281, 4)
        Me.UiLine52.TabIndex = 1
        Me.UiLine52.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine53
        '
        Me.UiLine53.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiLine53.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine53.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine53.Location = New System.Drawing.Point(0, 0)
        Me.UiLine53.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine53.Name = "UiLine53"
        Me.UiLine53.Size = New System.Drawing.Size(281, 4)
        Me.UiLine53.TabIndex = 0
        Me.UiLine53.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiPanel14
        '
        Me.UiPanel14.Controls.Add(Me.pnl12)
        Me.UiPanel14.Controls.Add(Me.UiLine46)
        Me.UiPanel14.Controls.Add(Me.UiLine47)
        Me.UiPanel14.Controls.Add(Me.UiLine48)
        Me.UiPanel14.Controls.Add(Me.UiLine49)
        Me.UiPanel14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel14.Location = New System.Drawing.Point(948, 247)
        Me.UiPanel14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel14.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel14.Name = "UiPanel14"
        Me.UiPanel14.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiPanel14.Size = New System.Drawing.Size(281, 218)
        Me.UiPanel14.TabIndex = 7
        Me.UiPanel14.Text = Nothing
        Me.UiPanel14.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel14.Visible = False
        Me.UiPanel14.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'pnl12
        '
        Me.pnl12.AllowDrop = True
        Me.pnl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl12.Location = New System.Drawing.Point(2, 4)
        Me.pnl12.Name = "pnl12"
        Me.pnl12.Size = New System.Drawing.Size(275, 210)
        Me.pnl12.TabIndex = 5
        '
        'UiLine46
        '
        Me.UiLine46.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine46.Dock = System.Windows.Forms.DockStyle.Right
        Me.UiLine46.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine46.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine46.Location = New System.Drawing.Point(277, 4)
        Me.UiLine46.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine46.Name = "UiLine46"
        Me.UiLine46.Size = New System.Drawing.Size(4, 210)
        Me.UiLine46.TabIndex = 3
        Me.UiLine46.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine47
        '
        Me.UiLine47.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine47.Dock = System.Windows.Forms.DockStyle.Left
        Me.UiLine47.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine47.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine47.Location = New System.Drawing.Point(0, 4)
        Me.UiLine47.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine47.Name = "UiLine47"
        Me.UiLine47.Size = New System.Drawing.Size(2, 210)
        Me.UiLine47.TabIndex = 2
        Me.UiLine47.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine48
        '
        Me.UiLine48.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiLine48.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine48.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine48.Location = New System.Drawing.Point(0, 214)
        Me.UiLine48.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine48.Name = "UiLine48"
        Me.UiLine48.Size = New System.Drawing.Size(281, 4)
        Me.UiLine48.TabIndex = 1
        Me.UiLine48.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine49
        '
        Me.UiLine49.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiLine49.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine49.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine49.Location = New System.Drawing.Point(0, 0)
        Me.UiLine49.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine49.Name = "UiLine49"
        Me.UiLine49.Size = New System.Drawing.Size(281, 4)
        Me.UiLine49.TabIndex = 0
        Me.UiLine49.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiPanel13
        '
        Me.UiPanel13.Controls.Add(Me.pnl11)
        Me.UiPanel13.Controls.Add(Me.UiLine42)
        Me.UiPanel13.Controls.Add(Me.UiLine43)
        Me.UiPanel13.Controls.Add(Me.UiLine44)
        Me.UiPanel13.Controls.Add(Me.UiLine45)
        Me.UiPanel13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel13.Location = New System.Drawing.Point(948, 8)
        Me.UiPanel13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel13.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel13.Name = "UiPanel13"
        Me.UiPanel13.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiPanel13.Size = New System.Drawing.Size(281, 218)
        Me.UiPanel13.TabIndex = 7
        Me.UiPanel13.Text = Nothing
        Me.UiPanel13.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel13.Visible = False
        Me.UiPanel13.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'pnl11
        '
        Me.pnl11.AllowDrop = True
        Me.pnl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl11.Location = New System.Drawing.Point(2, 4)
        Me.pnl11.Name = "pnl11"
        Me.pnl11.Size = New System.Drawing.Size(275, 210)
        Me.pnl11.TabIndex = 5
        '
        'UiLine42
        '
        Me.UiLine42.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine42.Dock = System.Windows.Forms.DockStyle.Right
        Me.UiLine42.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine42.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine42.Location = New System.Drawing.Point(277, 4)
        Me.UiLine42.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine42.Name = "UiLine42"
        Me.UiLine42.Size = New System.Drawing.Size(4, 210)
        Me.UiLine42.TabIndex = 3
        Me.UiLine42.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine43
        '
        Me.UiLine43.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine43.Dock = System.Windows.Forms.DockStyle.Left
        Me.UiLine43.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine43.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine43.Location = New System.Drawing.Point(0, 4)
        Me.UiLine43.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine43.Name = "UiLine43"
        Me.UiLine43.Size = New System.Drawing.Size(2, 210)
        Me.UiLine43.TabIndex = 2
        Me.UiLine43.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine44
        '
        Me.UiLine44.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiLine44.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine44.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine44.Location = New System.Drawing.Point(0, 214)
        Me.UiLine44.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine44.Name = "UiLine44"
        Me.UiLine44.Size = New System.Drawing.Size(281, 4)
        Me.UiLine44.TabIndex = 1
        Me.UiLine44.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine45
        '
        Me.UiLine45.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiLine45.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine45.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine45.Location = New System.Drawing.Point(0, 0)
        Me.UiLine45.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine45.Name = "UiLine45"
        Me.UiLine45.Size = New System.Drawing.Size(281, 4)
        Me.UiLine45.TabIndex = 0
        Me.UiLine45.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiPanel7
        '
        Me.UiPanel7.Controls.Add(Me.Pnl5)
        Me.UiPanel7.Controls.Add(Me.UiLine18)
        Me.UiPanel7.Controls.Add(Me.UiLine19)
        Me.UiPanel7.Controls.Add(Me.UiLine20)
        Me.UiPanel7.Controls.Add(Me.UiLine21)
        Me.UiPanel7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel7.Location = New System.Drawing.Point(734, 7)
        Me.UiPanel7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel7.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel7.Name = "UiPanel7"
        Me.UiPanel7.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiPanel7.Size = New System.Drawing.Size(178, 275)
        Me.UiPanel7.TabIndex = 7
        Me.UiPanel7.Text = Nothing
        Me.UiPanel7.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel7.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Pnl5
        '
        Me.Pnl5.AllowDrop = True
        Me.Pnl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl5.Location = New System.Drawing.Point(2, 4)
        Me.Pnl5.Name = "Pnl5"
        Me.Pnl5.Size = New System.Drawing.Size(172, 267)
        Me.Pnl5.TabIndex = 5
        '
        'UiLine18
        '
        Me.UiLine18.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine18.Dock = System.Windows.Forms.DockStyle.Right
        Me.UiLine18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine18.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine18.Location = New System.Drawing.Point(174, 4)
        Me.UiLine18.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine18.Name = "UiLine18"
        Me.UiLine18.Size = New System.Drawing.Size(4, 267)
        Me.UiLine18.TabIndex = 3
        Me.UiLine18.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine19
        '
        Me.UiLine19.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine19.Dock = System.Windows.Forms.DockStyle.Left
        Me.UiLine19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine19.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine19.Location = New System.Drawing.Point(0, 4)
        Me.UiLine19.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine19.Name = "UiLine19"
        Me.UiLine19.Size = New System.Drawing.Size(2, 267)
        Me.UiLine19.TabIndex = 2
        Me.UiLine19.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine20
        '
        Me.UiLine20.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiLine20.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine20.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine20.Location = New System.Drawing.Point(0, 271)
        Me.UiLine20.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine20.Name = "UiLine20"
        Me.UiLine20.Size = New System.Drawing.Size(178, 4)
        Me.UiLine20.TabIndex = 1
        Me.UiLine20.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine21
        '
        Me.UiLine21.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiLine21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine21.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine21.Location = New System.Drawing.Point(0, 0)
        Me.UiLine21.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine21.Name = "UiLine21"
        Me.UiLine21.Size = New System.Drawing.Size(178, 4)
        Me.UiLine21.TabIndex = 0
        Me.UiLine21.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiPanel11
        '
        Me.UiPanel11.Controls.Add(Me.pnl9)
        Me.UiPanel11.Controls.Add(Me.UiLine34)
        Me.UiPanel11.Controls.Add(Me.UiLine35)
        Me.UiPanel11.Controls.Add(Me.UiLine36)
        Me.UiPanel11.Controls.Add(Me.UiLine37)
        Me.UiPanel11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel11.Location = New System.Drawing.Point(556, 281)
        Me.UiPanel11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel11.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel11.Name = "UiPanel11"
        Me.UiPanel11.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiPanel11.Size = New System.Drawing.Size(178, 275)
        Me.UiPanel11.TabIndex = 5
        Me.UiPanel11.Text = Nothing
        Me.UiPanel11.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel11.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'pnl9
        '
        Me.pnl9.AllowDrop = True
        Me.pnl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl9.Location = New System.Drawing.Point(2, 4)
        Me.pnl9.Name = "pnl9"
        Me.pnl9.Size = New System.Drawing.Size(172, 267)
        Me.pnl9.TabIndex = 5
        '
        'UiLine34
        '
        Me.UiLine34.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine34.Dock = System.Windows.Forms.DockStyle.Right
        Me.UiLine34.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine34.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine34.Location = New System.Drawing.Point(174, 4)
        Me.UiLine34.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine34.Name = "UiLine34"
        Me.UiLine34.Size = New System.Drawing.Size(4, 267)
        Me.UiLine34.TabIndex = 3
        Me.UiLine34.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine35
        '
        Me.UiLine35.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine35.Dock = System.Windows.Forms.DockStyle.Left
        Me.UiLine35.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine35.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine35.Location = New System.Drawing.Point(0, 4)
        Me.UiLine35.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine35.Name = "UiLine35"
        Me.UiLine35.Size = New System.Drawing.Size(2, 267)
        Me.UiLine35.TabIndex = 2
        Me.UiLine35.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine36
        '
        Me.UiLine36.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiLine36.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine36.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine36.Location = New System.Drawing.Point(0, 271)
        Me.UiLine36.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine36.Name = "UiLine36"
        Me.UiLine36.Size = New System.Drawing.Size(178, 4)
        Me.UiLine36.TabIndex = 1
        Me.UiLine36.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine37
        '
        Me.UiLine37.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiLine37.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine37.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine37.Location = New System.Drawing.Point(0, 0)
        Me.UiLine37.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine37.Name = "UiLine37"
        Me.UiLine37.Size = New System.Drawing.Size(178, 4)
        Me.UiLine37.TabIndex = 0
        Me.UiLine37.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiPanel6
        '
        Me.UiPanel6.Controls.Add(Me.Pnl4)
        Me.UiPanel6.Controls.Add(Me.UiLine14)
        Me.UiPanel6.Controls.Add(Me.UiLine15)
        Me.UiPanel6.Controls.Add(Me.UiLine16)
        Me.UiPanel6.Controls.Add(Me.UiLine17)
        Me.UiPanel6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel6.Location = New System.Drawing.Point(556, 7)
        Me.UiPanel6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel6.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel6.Name = "UiPanel6"
        Me.UiPanel6.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiPanel6.Size = New System.Drawing.Size(178, 275)
        Me.UiPanel6.TabIndex = 5
        Me.UiPanel6.Text = Nothing
        Me.UiPanel6.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Pnl4
        '
        Me.Pnl4.AllowDrop = True
        Me.Pnl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl4.Location = New System.Drawing.Point(2, 4)
        Me.Pnl4.Name = "Pnl4"
        Me.Pnl4.Size = New System.Drawing.Size(172, 267)
        Me.Pnl4.TabIndex = 5
        '
        'UiLine14
        '
        Me.UiLine14.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine14.Dock = System.Windows.Forms.DockStyle.Right
        Me.UiLine14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine14.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine14.Location = New System.Drawing.Point(174, 4)
        Me.UiLine14.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine14.Name = "UiLine14"
        Me.UiLine14.Size = New System.Drawing.Size(4, 267)
        Me.UiLine14.TabIndex = 3
        Me.UiLine14.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine15
        '
        Me.UiLine15.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine15.Dock = System.Windows.Forms.DockStyle.Left
        Me.UiLine15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine15.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine15.Location = New System.Drawing.Point(0, 4)
        Me.UiLine15.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine15.Name = "UiLine15"
        Me.UiLine15.Size = New System.Drawing.Size(2, 267)
        Me.UiLine15.TabIndex = 2
        Me.UiLine15.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine16
        '
        Me.UiLine16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiLine16.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine16.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine16.Location = New System.Drawing.Point(0, 271)
        Me.UiLine16.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine16.Name = "UiLine16"
        Me.UiLine16.Size = New System.Drawing.Size(178, 4)
        Me.UiLine16.TabIndex = 1
        Me.UiLine16.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine17
        '
        Me.UiLine17.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiLine17.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine17.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine17.Location = New System.Drawing.Point(0, 0)
        Me.UiLine17.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine17.Name = "UiLine17"
        Me.UiLine17.Size = New System.Drawing.Size(178, 4)
        Me.UiLine17.TabIndex = 0
        Me.UiLine17.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiPanel10
        '
        Me.UiPanel10.Controls.Add(Me.pnl8)
        Me.UiPanel10.Controls.Add(Me.UiLine30)
        Me.UiPanel10.Controls.Add(Me.UiLine31)
        Me.UiPanel10.Controls.Add(Me.UiLine32)
        Me.UiPanel10.Controls.Add(Me.UiLine33)
        Me.UiPanel10.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel10.Location = New System.Drawing.Point(378, 281)
        Me.UiPanel10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel10.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel10.Name = "UiPanel10"
        Me.UiPanel10.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiPanel10.Size = New System.Drawing.Size(178, 275)
        Me.UiPanel10.TabIndex = 5
        Me.UiPanel10.Text = Nothing
        Me.UiPanel10.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel10.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'pnl8
        '
        Me.pnl8.AllowDrop = True
        Me.pnl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl8.Location = New System.Drawing.Point(2, 4)
        Me.pnl8.Name = "pnl8"
        Me.pnl8.Size = New System.Drawing.Size(172, 267)
        Me.pnl8.TabIndex = 5
        '
        'UiLine30
        '
        Me.UiLine30.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine30.Dock = System.Windows.Forms.DockStyle.Right
        Me.UiLine30.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine30.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine30.Location = New System.Drawing.Point(174, 4)
        Me.UiLine30.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine30.Name = "UiLine30"
        Me.UiLine30.Size = New System.Drawing.Size(4, 267)
        Me.UiLine30.TabIndex = 3
        Me.UiLine30.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine31
        '
        Me.UiLine31.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine31.Dock = System.Windows.Forms.DockStyle.Left
        Me.UiLine31.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine31.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine31.Location = New System.Drawing.Point(0, 4)
        Me.UiLine31.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine31.Name = "UiLine31"
        Me.UiLine31.Size = New System.Drawing.Size(2, 267)
        Me.UiLine31.TabIndex = 2
        Me.UiLine31.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine32
        '
        Me.UiLine32.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiLine32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine32.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine32.Location = New System.Drawing.Point(0, 271)
        Me.UiLine32.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine32.Name = "UiLine32"
        Me.UiLine32.Size = New System.Drawing.Size(178, 4)
        Me.UiLine32.TabIndex = 1
        Me.UiLine32.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine33
        '
        Me.UiLine33.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiLine33.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine33.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine33.Location = New System.Drawing.Point(0, 0)
        Me.UiLine33.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine33.Name = "UiLine33"
        Me.UiLine33.Size = New System.Drawing.Size(178, 4)
        Me.UiLine33.TabIndex = 0
        Me.UiLine33.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiPanel5
        '
        Me.UiPanel5.Controls.Add(Me.Pnl3)
        Me.UiPanel5.Controls.Add(Me.UiLine10)
        Me.UiPanel5.Controls.Add(Me.UiLine11)
        Me.UiPanel5.Controls.Add(Me.UiLine12)
        Me.UiPanel5.Controls.Add(Me.UiLine13)
        Me.UiPanel5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel5.Location = New System.Drawing.Point(378, 7)
        Me.UiPanel5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel5.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel5.Name = "UiPanel5"
        Me.UiPanel5.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiPanel5.Size = New System.Drawing.Size(178, 275)
        Me.UiPanel5.TabIndex = 5
        Me.UiPanel5.Text = Nothing
        Me.UiPanel5.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Pnl3
        '
        Me.Pnl3.AllowDrop = True
        Me.Pnl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl3.Location = New System.Drawing.Point(2, 4)
        Me.Pnl3.Name = "Pnl3"
        Me.Pnl3.Size = New System.Drawing.Size(172, 267)
        Me.Pnl3.TabIndex = 5
        '
        'UiLine10
        '
        Me.UiLine10.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine10.Dock = System.Windows.Forms.DockStyle.Right
        Me.UiLine10.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine10.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine10.Location = New System.Drawing.Point(174, 4)
        Me.UiLine10.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine10.Name = "UiLine10"
        Me.UiLine10.Size = New System.Drawing.Size(4, 267)
        Me.UiLine10.TabIndex = 3
        Me.UiLine10.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine11
        '
        Me.UiLine11.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine11.Dock = System.Windows.Forms.DockStyle.Left
        Me.UiLine11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine11.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine11.Location = New System.Drawing.Point(0, 4)
        Me.UiLine11.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine11.Name = "UiLine11"
        Me.UiLine11.Size = New System.Drawing.Size(2, 267)
        Me.UiLine11.TabIndex = 2
        Me.UiLine11.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine12
        '
        Me.UiLine12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiLine12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine12.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine12.Location = New System.Drawing.Point(0, 271)
        Me.UiLine12.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine12.Name = "UiLine12"
        Me.UiLine12.Size = New System.Drawing.Size(178, 4)
        Me.UiLine12.TabIndex = 1
        Me.UiLine12.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine13
        '
        Me.UiLine13.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiLine13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine13.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine13.Location = New System.Drawing.Point(0, 0)
        Me.UiLine13.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine13.Name = "UiLine13"
        Me.UiLine13.Size = New System.Drawing.Size(178, 4)
        Me.UiLine13.TabIndex = 0
        Me.UiLine13.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiPanel9
        '
        Me.UiPanel9.Controls.Add(Me.pnl7)
        Me.UiPanel9.Controls.Add(Me.UiLine26)
        Me.UiPanel9.Controls.Add(Me.UiLine27)
        Me.UiPanel9.Controls.Add(Me.UiLine28)
        Me.UiPanel9.Controls.Add(Me.UiLine29)
        Me.UiPanel9.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel9.Location = New System.Drawing.Point(200, 281)
        Me.UiPanel9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel9.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel9.Name = "UiPanel9"
        Me.UiPanel9.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiPanel9.Size = New System.Drawing.Size(178, 275)
        Me.UiPanel9.TabIndex = 5
        Me.UiPanel9.Text = Nothing
        Me.UiPanel9.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel9.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'pnl7
        '
        Me.pnl7.AllowDrop = True
        Me.pnl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl7.Location = New System.Drawing.Point(2, 4)
        Me.pnl7.Name = "pnl7"
        Me.pnl7.Size = New System.Drawing.Size(172, 267)
        Me.pnl7.TabIndex = 5
        '
        'UiLine26
        '
        Me.UiLine26.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine26.Dock = System.Windows.Forms.DockStyle.Right
        Me.UiLine26.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine26.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine26.Location = New System.Drawing.Point(174, 4)
        Me.UiLine26.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine26.Name = "UiLine26"
        Me.UiLine26.Size = New System.Drawing.Size(4, 267)
        Me.UiLine26.TabIndex = 3
        Me.UiLine26.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine27
        '
        Me.UiLine27.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine27.Dock = System.Windows.Forms.DockStyle.Left
        Me.UiLine27.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine27.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine27.Location = New System.Drawing.Point(0, 4)
        Me.UiLine27.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine27.Name = "UiLine27"
        Me.UiLine27.Size = New System.Drawing.Size(2, 267)
        Me.UiLine27.TabIndex = 2
        Me.UiLine27.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine28
        '
        Me.UiLine28.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiLine28.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine28.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine28.Location = New System.Drawing.Point(0, 271)
        Me.UiLine28.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine28.Name = "UiLine28"
        Me.UiLine28.Size = New System.Drawing.Size(178, 4)
        Me.UiLine28.TabIndex = 1
        Me.UiLine28.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine29
        '
        Me.UiLine29.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiLine29.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine29.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine29.Location = New System.Drawing.Point(0, 0)
        Me.UiLine29.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine29.Name = "UiLine29"
        Me.UiLine29.Size = New System.Drawing.Size(178, 4)
        Me.UiLine29.TabIndex = 0
        Me.UiLine29.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiPanel4
        '
        Me.UiPanel4.Controls.Add(Me.Pnl2)
        Me.UiPanel4.Controls.Add(Me.UiLine6)
        Me.UiPanel4.Controls.Add(Me.UiLine7)
        Me.UiPanel4.Controls.Add(Me.UiLine8)
        Me.UiPanel4.Controls.Add(Me.UiLine9)
        Me.UiPanel4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel4.Location = New System.Drawing.Point(200, 7)
        Me.UiPanel4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel4.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel4.Name = "UiPanel4"
        Me.UiPanel4.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiPanel4.Size = New System.Drawing.Size(178, 275)
        Me.UiPanel4.TabIndex = 5
        Me.UiPanel4.Text = Nothing
        Me.UiPanel4.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Pnl2
        '
        Me.Pnl2.AllowDrop = True
        Me.Pnl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl2.Location = New System.Drawing.Point(2, 4)
        Me.Pnl2.Name = "Pnl2"
        Me.Pnl2.Size = New System.Drawing.Size(172, 267)
        Me.Pnl2.TabIndex = 5
        '
        'UiLine6
        '
        Me.UiLine6.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine6.Dock = System.Windows.Forms.DockStyle.Right
        Me.UiLine6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine6.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine6.Location = New System.Drawing.Point(174, 4)
        Me.UiLine6.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine6.Name = "UiLine6"
        Me.UiLine6.Size = New System.Drawing.Size(4, 267)
        Me.UiLine6.TabIndex = 3
        Me.UiLine6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine7
        '
        Me.UiLine7.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine7.Dock = System.Windows.Forms.DockStyle.Left
        Me.UiLine7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine7.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine7.Location = New System.Drawing.Point(0, 4)
        Me.UiLine7.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine7.Name = "UiLine7"
        Me.UiLine7.Size = New System.Drawing.Size(2, 267)
        Me.UiLine7.TabIndex = 2
        Me.UiLine7.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine8
        '
        Me.UiLine8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiLine8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine8.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine8.Location = New System.Drawing.Point(0, 271)
        Me.UiLine8.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine8.Name = "UiLine8"
        Me.UiLine8.Size = New System.Drawing.Size(178, 4)
        Me.UiLine8.TabIndex = 1
        Me.UiLine8.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine9
        '
        Me.UiLine9.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiLine9.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine9.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine9.Location = New System.Drawing.Point(0, 0)
        Me.UiLine9.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine9.Name = "UiLine9"
        Me.UiLine9.Size = New System.Drawing.Size(178, 4)
        Me.UiLine9.TabIndex = 0
        Me.UiLine9.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiPanel8
        '
        Me.UiPanel8.Controls.Add(Me.pnl6)
        Me.UiPanel8.Controls.Add(Me.UiLine22)
        Me.UiPanel8.Controls.Add(Me.UiLine23)
        Me.UiPanel8.Controls.Add(Me.UiLine24)
        Me.UiPanel8.Controls.Add(Me.UiLine25)
        Me.UiPanel8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel8.Location = New System.Drawing.Point(22, 281)
        Me.UiPanel8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel8.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel8.Name = "UiPanel8"
        Me.UiPanel8.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiPanel8.Size = New System.Drawing.Size(178, 275)
        Me.UiPanel8.TabIndex = 5
        Me.UiPanel8.Text = Nothing
        Me.UiPanel8.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel8.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'pnl6
        '
        Me.pnl6.AllowDrop = True
        Me.pnl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl6.Location = New System.Drawing.Point(2, 4)
        Me.pnl6.Name = "pnl6"
        Me.pnl6.Size = New System.Drawing.Size(172, 267)
        Me.pnl6.TabIndex = 4
        '
        'UiLine22
        '
        Me.UiLine22.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine22.Dock = System.Windows.Forms.DockStyle.Right
        Me.UiLine22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine22.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine22.Location = New System.Drawing.Point(174, 4)
        Me.UiLine22.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine22.Name = "UiLine22"
        Me.UiLine22.Size = New System.Drawing.Size(4, 267)
        Me.UiLine22.TabIndex = 3
        Me.UiLine22.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine23
        '
        Me.UiLine23.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine23.Dock = System.Windows.Forms.DockStyle.Left
        Me.UiLine23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine23.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine23.Location = New System.Drawing.Point(0, 4)
        Me.UiLine23.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine23.Name = "UiLine23"
        Me.UiLine23.Size = New System.Drawing.Size(2, 267)
        Me.UiLine23.TabIndex = 2
        Me.UiLine23.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine24
        '
        Me.UiLine24.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiLine24.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine24.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine24.Location = New System.Drawing.Point(0, 271)
        Me.UiLine24.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine24.Name = "UiLine24"
        Me.UiLine24.Size = New System.Drawing.Size(178, 4)
        Me.UiLine24.TabIndex = 1
        Me.UiLine24.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine25
        '
        Me.UiLine25.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiLine25.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine25.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine25.Location = New System.Drawing.Point(0, 0)
        Me.UiLine25.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine25.Name = "UiLine25"
        Me.UiLine25.Size = New System.Drawing.Size(178, 4)
        Me.UiLine25.TabIndex = 0
        Me.UiLine25.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiPanel3
        '
        Me.UiPanel3.Controls.Add(Me.Pnl1)
        Me.UiPanel3.Controls.Add(Me.UiLine5)
        Me.UiPanel3.Controls.Add(Me.UiLine4)
        Me.UiPanel3.Controls.Add(Me.UiLine3)
        Me.UiPanel3.Controls.Add(Me.UiLine2)
        Me.UiPanel3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel3.Location = New System.Drawing.Point(22, 7)
        Me.UiPanel3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel3.Name = "UiPanel3"
        Me.UiPanel3.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiPanel3.Size = New System.Drawing.Size(178, 275)
        Me.UiPanel3.TabIndex = 5
        Me.UiPanel3.Text = Nothing
        Me.UiPanel3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Pnl1
        '
        Me.Pnl1.AllowDrop = True
        Me.Pnl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl1.Location = New System.Drawing.Point(2, 4)
        Me.Pnl1.Name = "Pnl1"
        Me.Pnl1.Size = New System.Drawing.Size(172, 267)
        Me.Pnl1.TabIndex = 4
        '
        'UiLine5
        '
        Me.UiLine5.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine5.Dock = System.Windows.Forms.DockStyle.Right
        Me.UiLine5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine5.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine5.Location = New System.Drawing.Point(174, 4)
        Me.UiLine5.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine5.Name = "UiLine5"
        Me.UiLine5.Size = New System.Drawing.Size(4, 267)
        Me.UiLine5.TabIndex = 3
        Me.UiLine5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine4
        '
        Me.UiLine4.Direction = Sunny.UI.UILine.LineDirection.Vertical
        Me.UiLine4.Dock = System.Windows.Forms.DockStyle.Left
        Me.UiLine4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine4.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine4.Location = New System.Drawing.Point(0, 4)
        Me.UiLine4.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine4.Name = "UiLine4"
        Me.UiLine4.Size = New System.Drawing.Size(2, 267)
        Me.UiLine4.TabIndex = 2
        Me.UiLine4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine3
        '
        Me.UiLine3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiLine3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine3.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine3.Location = New System.Drawing.Point(0, 271)
        Me.UiLine3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine3.Name = "UiLine3"
        Me.UiLine3.Size = New System.Drawing.Size(178, 4)
        Me.UiLine3.TabIndex = 1
        Me.UiLine3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine2
        '
        Me.UiLine2.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiLine2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine2.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine2.Location = New System.Drawing.Point(0, 0)
        Me.UiLine2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine2.Name = "UiLine2"
        Me.UiLine2.Size = New System.Drawing.Size(178, 4)
        Me.UiLine2.TabIndex = 0
        Me.UiLine2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Frm_Home
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1262, 846)
        Me.Controls.Add(Me.UiFlowLayoutPanel1)
        Me.Controls.Add(Me.UiPanel1)
        Me.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Name = "Frm_Home"
        Me.Text = "Frm_PortSet"
        Me.TitleFont = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel1.ResumeLayout(False)
        CType(Me.Pic_Charge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_H2O2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiFlowLayoutPanel1.ResumeLayout(False)
        Me.UiPanel2.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiPanel12.ResumeLayout(False)
        Me.UiPanel15.ResumeLayout(False)
        Me.UiPanel14.ResumeLayout(False)
        Me.UiPanel13.ResumeLayout(False)
        Me.UiPanel7.ResumeLayout(False)
        Me.UiPanel11.ResumeLayout(False)
        Me.UiPanel6.ResumeLayout(False)
        Me.UiPanel10.ResumeLayout(False)
        Me.UiPanel5.ResumeLayout(False)
        Me.UiPanel9.ResumeLayout(False)
        Me.UiPanel4.ResumeLayout(False)
        Me.UiPanel8.ResumeLayout(False)
        Me.UiPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
