<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_AddRequest
    Inherits Sunny.UI.UIForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.UiComboBox1 = New Sunny.UI.UIComboBox()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.UiSymbolButton4 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton3 = New Sunny.UI.UISymbolButton()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiComboBox2 = New Sunny.UI.UIComboBox()
        Me.UiIntegerUpDown3 = New Sunny.UI.UIIntegerUpDown()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.UiLabel6 = New Sunny.UI.UILabel()
        Me.UiIntegerUpDown4 = New Sunny.UI.UIIntegerUpDown()
        Me.UiLine1 = New Sunny.UI.UILine()
        Me.UiLabel7 = New Sunny.UI.UILabel()
        Me.UiLabel8 = New Sunny.UI.UILabel()
        Me.UiIntegerUpDown1 = New Sunny.UI.UIIntegerUpDown()
        Me.UiIntegerUpDown2 = New Sunny.UI.UIIntegerUpDown()
        Me.SuspendLayout()
        '
        'UiComboBox1
        '
        Me.UiComboBox1.DataSource = Nothing
        Me.UiComboBox1.FillColor = System.Drawing.Color.White
        Me.UiComboBox1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox1.ItemHoverColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.UiComboBox1.ItemRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox1.Items.AddRange(New Object() {"1", "3", "4", "2"})
        Me.UiComboBox1.ItemSelectBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox1.ItemSelectForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox1.Location = New System.Drawing.Point(151, 46)
        Me.UiComboBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox1.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox1.Name = "UiComboBox1"
        Me.UiComboBox1.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox1.Size = New System.Drawing.Size(241, 29)
        Me.UiComboBox1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiComboBox1.TabIndex = 111
        Me.UiComboBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox1.Watermark = ""
        Me.UiComboBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel2
        '
        Me.UiLabel2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel2.Location = New System.Drawing.Point(30, 49)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(123, 23)
        Me.UiLabel2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel2.TabIndex = 110
        Me.UiLabel2.Text = "功能码"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton4
        '
        Me.UiSymbolButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.UiSymbolButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton4.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton4.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton4.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton4.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton4.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton4.Location = New System.Drawing.Point(227, 310)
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
        Me.UiSymbolButton4.TabIndex = 112
        Me.UiSymbolButton4.Text = "取消"
        Me.UiSymbolButton4.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton3
        '
        Me.UiSymbolButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.UiSymbolButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton3.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton3.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton3.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton3.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.Location = New System.Drawing.Point(118, 310)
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
        Me.UiSymbolButton3.TabIndex = 113
        Me.UiSymbolButton3.Text = "确定"
        Me.UiSymbolButton3.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel1
        '
        Me.UiLabel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel1.Location = New System.Drawing.Point(30, 90)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel1.TabIndex = 110
        Me.UiLabel1.Text = "通信类型"
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox2
        '
        Me.UiComboBox2.DataSource = Nothing
        Me.UiComboBox2.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox2.FillColor = System.Drawing.Color.White
        Me.UiComboBox2.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox2.ItemHoverColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.UiComboBox2.ItemRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox2.ItemSelectBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox2.ItemSelectForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox2.Location = New System.Drawing.Point(151, 87)
        Me.UiComboBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox2.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox2.Name = "UiComboBox2"
        Me.UiComboBox2.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox2.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox2.Size = New System.Drawing.Size(241, 29)
        Me.UiComboBox2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiComboBox2.TabIndex = 111
        Me.UiComboBox2.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox2.Watermark = ""
        Me.UiComboBox2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiIntegerUpDown3
        '
        Me.UiIntegerUpDown3.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiIntegerUpDown3.HasMaximum = True
        Me.UiIntegerUpDown3.HasMinimum = True
        Me.UiIntegerUpDown3.Location = New System.Drawing.Point(151, 210)
        Me.UiIntegerUpDown3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiIntegerUpDown3.Maximum = 6000
        Me.UiIntegerUpDown3.MaximumEnabled = True
        Me.UiIntegerUpDown3.Minimum = 1
        Me.UiIntegerUpDown3.MinimumEnabled = True
        Me.UiIntegerUpDown3.MinimumSize = New System.Drawing.Size(100, 0)
        Me.UiIntegerUpDown3.Name = "UiIntegerUpDown3"
        Me.UiIntegerUpDown3.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiIntegerUpDown3.ShowText = False
        Me.UiIntegerUpDown3.Size = New System.Drawing.Size(162, 29)
        Me.UiIntegerUpDown3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiIntegerUpDown3.TabIndex = 119
        Me.UiIntegerUpDown3.Text = "UiIntegerUpDown1"
        Me.UiIntegerUpDown3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiIntegerUpDown3.Value = 1
        Me.UiIntegerUpDown3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel3
        '
        Me.UiLabel3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel3.Location = New System.Drawing.Point(30, 213)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel3.TabIndex = 118
        Me.UiLabel3.Text = "轮询间隔"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel5
        '
        Me.UiLabel5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel5.Location = New System.Drawing.Point(323, 213)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Size = New System.Drawing.Size(86, 23)
        Me.UiLabel5.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel5.TabIndex = 117
        Me.UiLabel5.Text = "x100ms"
        Me.UiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel4
        '
        Me.UiLabel4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel4.Location = New System.Drawing.Point(30, 254)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel4.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel4.TabIndex = 118
        Me.UiLabel4.Text = "超时间隔"
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel6
        '
        Me.UiLabel6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel6.Location = New System.Drawing.Point(323, 254)
        Me.UiLabel6.Name = "UiLabel6"
        Me.UiLabel6.Size = New System.Drawing.Size(86, 23)
        Me.UiLabel6.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel6.TabIndex = 117
        Me.UiLabel6.Text = "x100ms"
        Me.UiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiIntegerUpDown4
        '
        Me.UiIntegerUpDown4.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown4.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiIntegerUpDown4.HasMaximum = True
        Me.UiIntegerUpDown4.HasMinimum = True
        Me.UiIntegerUpDown4.Location = New System.Drawing.Point(151, 251)
        Me.UiIntegerUpDown4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiIntegerUpDown4.Maximum = 6000
        Me.UiIntegerUpDown4.MaximumEnabled = True
        Me.UiIntegerUpDown4.Minimum = 1
        Me.UiIntegerUpDown4.MinimumEnabled = True
        Me.UiIntegerUpDown4.MinimumSize = New System.Drawing.Size(100, 0)
        Me.UiIntegerUpDown4.Name = "UiIntegerUpDown4"
        Me.UiIntegerUpDown4.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiIntegerUpDown4.ShowText = False
        Me.UiIntegerUpDown4.Size = New System.Drawing.Size(162, 29)
        Me.UiIntegerUpDown4.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiIntegerUpDown4.TabIndex = 119
        Me.UiIntegerUpDown4.Text = "UiIntegerUpDown1"
        Me.UiIntegerUpDown4.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiIntegerUpDown4.Value = 1
        Me.UiIntegerUpDown4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine1
        '
        Me.UiLine1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.UiLine1.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiLine1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiLine1.LineDashStyle = Sunny.UI.UILineDashStyle.Solid
        Me.UiLine1.Location = New System.Drawing.Point(1, 295)
        Me.UiLine1.Margin = New System.Windows.Forms.Padding(0)
        Me.UiLine1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine1.Name = "UiLine1"
        Me.UiLine1.Size = New System.Drawing.Size(436, 11)
        Me.UiLine1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLine1.TabIndex = 126
        Me.UiLine1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel7
        '
        Me.UiLabel7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel7.Location = New System.Drawing.Point(30, 131)
        Me.UiLabel7.Name = "UiLabel7"
        Me.UiLabel7.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel7.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel7.TabIndex = 118
        Me.UiLabel7.Text = "寄存器地址"
        Me.UiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel7.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel8
        '
        Me.UiLabel8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel8.Location = New System.Drawing.Point(30, 172)
        Me.UiLabel8.Name = "UiLabel8"
        Me.UiLabel8.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel8.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel8.TabIndex = 118
        Me.UiLabel8.Text = "寄存器个数"
        Me.UiLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel8.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiIntegerUpDown1
        '
        Me.UiIntegerUpDown1.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiIntegerUpDown1.HasMaximum = True
        Me.UiIntegerUpDown1.HasMinimum = True
        Me.UiIntegerUpDown1.Location = New System.Drawing.Point(151, 128)
        Me.UiIntegerUpDown1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiIntegerUpDown1.Maximum = 9999999
        Me.UiIntegerUpDown1.MaximumEnabled = True
        Me.UiIntegerUpDown1.Minimum = 0
        Me.UiIntegerUpDown1.MinimumEnabled = True
        Me.UiIntegerUpDown1.MinimumSize = New System.Drawing.Size(100, 0)
        Me.UiIntegerUpDown1.Name = "UiIntegerUpDown1"
        Me.UiIntegerUpDown1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiIntegerUpDown1.ShowText = False
        Me.UiIntegerUpDown1.Size = New System.Drawing.Size(162, 29)
        Me.UiIntegerUpDown1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiIntegerUpDown1.TabIndex = 119
        Me.UiIntegerUpDown1.Text = "UiIntegerUpDown1"
        Me.UiIntegerUpDown1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiIntegerUpDown1.Value = 1
        Me.UiIntegerUpDown1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiIntegerUpDown2
        '
        Me.UiIntegerUpDown2.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown2.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiIntegerUpDown2.HasMaximum = True
        Me.UiIntegerUpDown2.HasMinimum = True
        Me.UiIntegerUpDown2.Location = New System.Drawing.Point(151, 169)
        Me.UiIntegerUpDown2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiIntegerUpDown2.Maximum = 9999999
        Me.UiIntegerUpDown2.MaximumEnabled = True
        Me.UiIntegerUpDown2.Minimum = 0
        Me.UiIntegerUpDown2.MinimumEnabled = True
        Me.UiIntegerUpDown2.MinimumSize = New System.Drawing.Size(100, 0)
        Me.UiIntegerUpDown2.Name = "UiIntegerUpDown2"
        Me.UiIntegerUpDown2.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiIntegerUpDown2.ShowText = False
        Me.UiIntegerUpDown2.Size = New System.Drawing.Size(162, 29)
        Me.UiIntegerUpDown2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiIntegerUpDown2.TabIndex = 119
        Me.UiIntegerUpDown2.Text = "UiIntegerUpDown1"
        Me.UiIntegerUpDown2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiIntegerUpDown2.Value = 1
        Me.UiIntegerUpDown2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Frm_AddRequest
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(438, 357)
        Me.ControlBoxFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Controls.Add(Me.UiComboBox1)
        Me.Controls.Add(Me.UiIntegerUpDown2)
        Me.Controls.Add(Me.UiIntegerUpDown4)
        Me.Controls.Add(Me.UiIntegerUpDown1)
        Me.Controls.Add(Me.UiIntegerUpDown3)
        Me.Controls.Add(Me.UiLabel6)
        Me.Controls.Add(Me.UiLabel5)
        Me.Controls.Add(Me.UiLabel8)
        Me.Controls.Add(Me.UiLabel4)
        Me.Controls.Add(Me.UiLabel7)
        Me.Controls.Add(Me.UiLabel3)
        Me.Controls.Add(Me.UiSymbolButton4)
        Me.Controls.Add(Me.UiSymbolButton3)
        Me.Controls.Add(Me.UiComboBox2)
        Me.Controls.Add(Me.UiLabel1)
        Me.Controls.Add(Me.UiLabel2)
        Me.Controls.Add(Me.UiLine1)
        Me.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_AddRequest"
        Me.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.ShowInTaskbar = False
        Me.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.StyleCustomMode = True
        Me.Text = "增加报文"
        Me.TextAlignment = System.Drawing.StringAlignment.Center
        Me.TitleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.TitleFont = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ZoomScaleRect = New System.Drawing.Rectangle(15, 15, 800, 450)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UiComboBox1 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Private WithEvents UiSymbolButton4 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox2 As Sunny.UI.UIComboBox
    Friend WithEvents UiIntegerUpDown3 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiLabel3 As Sunny.UI.UILabel
    Friend WithEvents UiLabel5 As Sunny.UI.UILabel
    Friend WithEvents UiLabel4 As Sunny.UI.UILabel
    Friend WithEvents UiLabel6 As Sunny.UI.UILabel
    Friend WithEvents UiIntegerUpDown4 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiLine1 As Sunny.UI.UILine
    Friend WithEvents UiLabel7 As Sunny.UI.UILabel
    Friend WithEvents UiLabel8 As Sunny.UI.UILabel
    Friend WithEvents UiIntegerUpDown1 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiIntegerUpDown2 As Sunny.UI.UIIntegerUpDown
End Class
