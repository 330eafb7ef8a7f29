<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_SelectIco
    Inherits Sunny.UI.UIForm

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.UiSymbolButton3 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton4 = New Sunny.UI.UISymbolButton()
        Me.UiRadioButton1 = New Sunny.UI.UIRadioButton()
        Me.UiRadioButton2 = New Sunny.UI.UIRadioButton()
        Me.UiRadioButton3 = New Sunny.UI.UIRadioButton()
        Me.UiRadioButton4 = New Sunny.UI.UIRadioButton()
        Me.UiRadioButton5 = New Sunny.UI.UIRadioButton()
        Me.UiRadioButton6 = New Sunny.UI.UIRadioButton()
        Me.UiLine1 = New Sunny.UI.UILine()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.UiRadioButton7 = New Sunny.UI.UIRadioButton()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.UiRadioButton8 = New Sunny.UI.UIRadioButton()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.UiRadioButton9 = New Sunny.UI.UIRadioButton()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.UiRadioButton10 = New Sunny.UI.UIRadioButton()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.UiRadioButton11 = New Sunny.UI.UIRadioButton()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.UiRadioButton12 = New Sunny.UI.UIRadioButton()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.ic_pv
        Me.PictureBox1.Location = New System.Drawing.Point(20, 49)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(102, 89)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 118
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.ic_gen
        Me.PictureBox2.Location = New System.Drawing.Point(151, 188)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(102, 89)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 118
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = My.Resources.Resources.ic_mains
        Me.PictureBox3.Location = New System.Drawing.Point(282, 188)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(102, 89)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 118
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = My.Resources.Resources.ic_clouds
        Me.PictureBox4.Location = New System.Drawing.Point(151, 49)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(102, 89)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 118
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = My.Resources.Resources.ic_load
        Me.PictureBox5.Location = New System.Drawing.Point(409, 188)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(102, 89)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 118
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Image = My.Resources.Resources.ic_pcs
        Me.PictureBox6.Location = New System.Drawing.Point(282, 49)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(102, 89)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 118
        Me.PictureBox6.TabStop = False
        '
        'UiSymbolButton3
        '
        Me.UiSymbolButton3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.UiSymbolButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton3.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton3.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton3.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton3.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.Location = New System.Drawing.Point(154, 443)
        Me.UiSymbolButton3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton3.Name = "UiSymbolButton3"
        Me.UiSymbolButton3.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton3.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton3.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton3.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton3.Size = New System.Drawing.Size(97, 35)
        Me.UiSymbolButton3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiSymbolButton3.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton3.SymbolSize = 22
        Me.UiSymbolButton3.TabIndex = 119
        Me.UiSymbolButton3.Text = "确定"
        Me.UiSymbolButton3.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton4
        '
        Me.UiSymbolButton4.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.UiSymbolButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton4.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton4.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton4.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton4.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton4.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton4.Location = New System.Drawing.Point(274, 443)
        Me.UiSymbolButton4.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton4.Name = "UiSymbolButton4"
        Me.UiSymbolButton4.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton4.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton4.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton4.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton4.Size = New System.Drawing.Size(97, 35)
        Me.UiSymbolButton4.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiSymbolButton4.Symbol = 61579
        Me.UiSymbolButton4.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton4.SymbolSize = 22
        Me.UiSymbolButton4.TabIndex = 120
        Me.UiSymbolButton4.Text = "取消"
        Me.UiSymbolButton4.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiRadioButton1
        '
        Me.UiRadioButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiRadioButton1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiRadioButton1.Location = New System.Drawing.Point(54, 138)
        Me.UiRadioButton1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiRadioButton1.Name = "UiRadioButton1"
        Me.UiRadioButton1.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiRadioButton1.RadioButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiRadioButton1.Size = New System.Drawing.Size(34, 29)
        Me.UiRadioButton1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiRadioButton1.TabIndex = 121
        Me.UiRadioButton1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiRadioButton2
        '
        Me.UiRadioButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiRadioButton2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiRadioButton2.Location = New System.Drawing.Point(185, 277)
        Me.UiRadioButton2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiRadioButton2.Name = "UiRadioButton2"
        Me.UiRadioButton2.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiRadioButton2.RadioButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiRadioButton2.Size = New System.Drawing.Size(34, 29)
        Me.UiRadioButton2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiRadioButton2.TabIndex = 121
        Me.UiRadioButton2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiRadioButton3
        '
        Me.UiRadioButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiRadioButton3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiRadioButton3.Location = New System.Drawing.Point(316, 277)
        Me.UiRadioButton3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiRadioButton3.Name = "UiRadioButton3"
        Me.UiRadioButton3.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiRadioButton3.RadioButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiRadioButton3.Size = New System.Drawing.Size(34, 29)
        Me.UiRadioButton3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiRadioButton3.TabIndex = 121
        Me.UiRadioButton3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiRadioButton4
        '
        Me.UiRadioButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiRadioButton4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiRadioButton4.Location = New System.Drawing.Point(185, 138)
        Me.UiRadioButton4.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiRadioButton4.Name = "UiRadioButton4"
        Me.UiRadioButton4.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiRadioButton4.RadioButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiRadioButton4.Size = New System.Drawing.Size(34, 29)
        Me.UiRadioButton4.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiRadioButton4.TabIndex = 121
        Me.UiRadioButton4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiRadioButton5
        '
        Me.UiRadioButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiRadioButton5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiRadioButton5.Location = New System.Drawing.Point(443, 279)
        Me.UiRadioButton5.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiRadioButton5.Name = "UiRadioButton5"
        Me.UiRadioButton5.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiRadioButton5.RadioButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiRadioButton5.Size = New System.Drawing.Size(34, 29)
        Me.UiRadioButton5.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiRadioButton5.TabIndex = 121
        Me.UiRadioButton5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiRadioButton6
        '
        Me.UiRadioButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiRadioButton6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiRadioButton6.Location = New System.Drawing.Point(316, 140)
        Me.UiRadioButton6.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiRadioButton6.Name = "UiRadioButton6"
        Me.UiRadioButton6.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiRadioButton6.RadioButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiRadioButton6.Size = New System.Drawing.Size(34, 29)
        Me.UiRadioButton6.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiRadioButton6.TabIndex = 121
        Me.UiRadioButton6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine1
        '
        Me.UiLine1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiLine1.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiLine1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiLine1.Location = New System.Drawing.Point(1, 429)
        Me.UiLine1.Margin = New System.Windows.Forms.Padding(0)
        Me.UiLine1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine1.Name = "UiLine1"
        Me.UiLine1.Size = New System.Drawing.Size(520, 11)
        Me.UiLine1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLine1.TabIndex = 122
        Me.UiLine1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'PictureBox7
        '
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = My.Resources.Resources.ic_savings
        Me.PictureBox7.Location = New System.Drawing.Point(20, 312)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(102, 89)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 118
        Me.PictureBox7.TabStop = False
        '
        'UiRadioButton7
        '
        Me.UiRadioButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiRadioButton7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiRadioButton7.Location = New System.Drawing.Point(54, 403)
        Me.UiRadioButton7.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiRadioButton7.Name = "UiRadioButton7"
        Me.UiRadioButton7.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiRadioButton7.RadioButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiRadioButton7.Size = New System.Drawing.Size(34, 29)
        Me.UiRadioButton7.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiRadioButton7.TabIndex = 121
        Me.UiRadioButton7.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'PictureBox8
        '
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Image = My.Resources.Resources.ic_batHO
        Me.PictureBox8.Location = New System.Drawing.Point(409, 49)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(102, 89)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 118
        Me.PictureBox8.TabStop = False
        '
        'UiRadioButton8
        '
        Me.UiRadioButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiRadioButton8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiRadioButton8.Location = New System.Drawing.Point(443, 140)
        Me.UiRadioButton8.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiRadioButton8.Name = "UiRadioButton8"
        Me.UiRadioButton8.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiRadioButton8.RadioButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiRadioButton8.Size = New System.Drawing.Size(34, 29)
        Me.UiRadioButton8.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiRadioButton8.TabIndex = 121
        Me.UiRadioButton8.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'PictureBox9
        '
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.Image = My.Resources.Resources.ic_Car
        Me.PictureBox9.Location = New System.Drawing.Point(149, 312)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(102, 89)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 118
        Me.PictureBox9.TabStop = False
        '
        'UiRadioButton9
        '
        Me.UiRadioButton9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiRadioButton9.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiRadioButton9.Location = New System.Drawing.Point(183, 403)
        Me.UiRadioButton9.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiRadioButton9.Name = "UiRadioButton9"
        Me.UiRadioButton9.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiRadioButton9.RadioButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiRadioButton9.Size = New System.Drawing.Size(34, 29)
        Me.UiRadioButton9.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiRadioButton9.TabIndex = 121
        Me.UiRadioButton9.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'PictureBox10
        '
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Image = My.Resources.Resources.ic_CO2
        Me.PictureBox10.Location = New System.Drawing.Point(280, 312)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(102, 89)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 118
        Me.PictureBox10.TabStop = False
        '
        'UiRadioButton10
        '
        Me.UiRadioButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiRadioButton10.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiRadioButton10.Location = New System.Drawing.Point(314, 403)
        Me.UiRadioButton10.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiRadioButton10.Name = "UiRadioButton10"
        Me.UiRadioButton10.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiRadioButton10.RadioButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiRadioButton10.Size = New System.Drawing.Size(34, 29)
        Me.UiRadioButton10.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiRadioButton10.TabIndex = 121
        Me.UiRadioButton10.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'PictureBox11
        '
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox11.Image = My.Resources.Resources.ic_money
        Me.PictureBox11.Location = New System.Drawing.Point(411, 312)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(102, 89)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox11.TabIndex = 118
        Me.PictureBox11.TabStop = False
        '
        'UiRadioButton11
        '
        Me.UiRadioButton11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiRadioButton11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiRadioButton11.Location = New System.Drawing.Point(445, 403)
        Me.UiRadioButton11.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiRadioButton11.Name = "UiRadioButton11"
        Me.UiRadioButton11.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiRadioButton11.RadioButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiRadioButton11.Size = New System.Drawing.Size(34, 29)
        Me.UiRadioButton11.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiRadioButton11.TabIndex = 121
        Me.UiRadioButton11.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'PictureBox12
        '
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox12.Image = My.Resources.Resources.ic_charge
        Me.PictureBox12.Location = New System.Drawing.Point(20, 188)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(102, 89)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 118
        Me.PictureBox12.TabStop = False
        '
        'UiRadioButton12
        '
        Me.UiRadioButton12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiRadioButton12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiRadioButton12.Location = New System.Drawing.Point(54, 277)
        Me.UiRadioButton12.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiRadioButton12.Name = "UiRadioButton12"
        Me.UiRadioButton12.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiRadioButton12.RadioButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiRadioButton12.Size = New System.Drawing.Size(34, 29)
        Me.UiRadioButton12.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiRadioButton12.TabIndex = 121
        Me.UiRadioButton12.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Frm_SelectIco
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(522, 486)
        Me.ControlBoxFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Controls.Add(Me.UiRadioButton4)
        Me.Controls.Add(Me.UiRadioButton3)
        Me.Controls.Add(Me.UiRadioButton11)
        Me.Controls.Add(Me.UiRadioButton10)
        Me.Controls.Add(Me.UiRadioButton9)
        Me.Controls.Add(Me.UiRadioButton8)
        Me.Controls.Add(Me.UiRadioButton7)
        Me.Controls.Add(Me.UiRadioButton6)
        Me.Controls.Add(Me.UiRadioButton12)
        Me.Controls.Add(Me.UiRadioButton2)
        Me.Controls.Add(Me.UiRadioButton5)
        Me.Controls.Add(Me.UiRadioButton1)
        Me.Controls.Add(Me.UiSymbolButton4)
        Me.Controls.Add(Me.UiSymbolButton3)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.UiLine1)
        Me.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_SelectIco"
        Me.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.StyleCustomMode = True
        Me.Text = "选择图标"
        Me.TextAlignment = System.Drawing.StringAlignment.Center
        Me.TitleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.TitleFont = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ZoomScaleRect = New System.Drawing.Rectangle(15, 15, 558, 403)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Private WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton4 As Sunny.UI.UISymbolButton
    Friend WithEvents UiRadioButton1 As Sunny.UI.UIRadioButton
    Friend WithEvents UiRadioButton2 As Sunny.UI.UIRadioButton
    Friend WithEvents UiRadioButton3 As Sunny.UI.UIRadioButton
    Friend WithEvents UiRadioButton4 As Sunny.UI.UIRadioButton
    Friend WithEvents UiRadioButton5 As Sunny.UI.UIRadioButton
    Friend WithEvents UiRadioButton6 As Sunny.UI.UIRadioButton
    Friend WithEvents UiLine1 As Sunny.UI.UILine
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents UiRadioButton7 As Sunny.UI.UIRadioButton
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents UiRadioButton8 As Sunny.UI.UIRadioButton
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents UiRadioButton9 As Sunny.UI.UIRadioButton
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents UiRadioButton10 As Sunny.UI.UIRadioButton
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents UiRadioButton11 As Sunny.UI.UIRadioButton
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents UiRadioButton12 As Sunny.UI.UIRadioButton
End Class
