<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_AddVariable
    Inherits Sunny.UI.UIForm

    'Form 重写 Dispose，以清理组件列表。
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
        Me.UiSymbolButton4 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton3 = New Sunny.UI.UISymbolButton()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.UiIntegerUpDown1 = New Sunny.UI.UIIntegerUpDown()
        Me.UiLabel7 = New Sunny.UI.UILabel()
        Me.UiTextBox1 = New Sunny.UI.UITextBox()
        Me.UiSymbolButton1 = New Sunny.UI.UISymbolButton()
        Me.UiLine1 = New Sunny.UI.UILine()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.UiComboBox2 = New Sunny.UI.UIComboBox()
        Me.UiComboBox3 = New Sunny.UI.UIComboBox()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.UiIntegerUpDown2 = New Sunny.UI.UIIntegerUpDown()
        Me.UiLabel6 = New Sunny.UI.UILabel()
        Me.UiIntegerUpDown3 = New Sunny.UI.UIIntegerUpDown()
        Me.UiLabel8 = New Sunny.UI.UILabel()
        Me.UiTextBox2 = New Sunny.UI.UITextBox()
        Me.UiLabel9 = New Sunny.UI.UILabel()
        Me.UiTextBox4 = New Sunny.UI.UITextBox()
        Me.UiLabel11 = New Sunny.UI.UILabel()
        Me.UiIntegerUpDown4 = New Sunny.UI.UIIntegerUpDown()
        Me.UiLabel12 = New Sunny.UI.UILabel()
        Me.UiTextBox5 = New Sunny.UI.UITextBox()
        Me.UiLine2 = New Sunny.UI.UILine()
        Me.UiLine3 = New Sunny.UI.UILine()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiComboBox1 = New Sunny.UI.UIComboBox()
        Me.UiLabel14 = New Sunny.UI.UILabel()
        Me.UiLabel15 = New Sunny.UI.UILabel()
        Me.UiTextBox3 = New Sunny.UI.UITextBox()
        Me.UiTextBox6 = New Sunny.UI.UITextBox()
        Me.UiLabel16 = New Sunny.UI.UILabel()
        Me.UiComboBox4 = New Sunny.UI.UIComboBox()
        Me.UiTextBox7 = New Sunny.UI.UITextBox()
        Me.UiLabel17 = New Sunny.UI.UILabel()
        Me.UiTextBox8 = New Sunny.UI.UITextBox()
        Me.UiLabel18 = New Sunny.UI.UILabel()
        Me.UiCheckBox1 = New Sunny.UI.UICheckBox()
        Me.UiCheckBox2 = New Sunny.UI.UICheckBox()
        Me.UiLabel19 = New Sunny.UI.UILabel()
        Me.UiComboBox5 = New Sunny.UI.UIComboBox()
        Me.UiTextBox9 = New Sunny.UI.UITextBox()
        Me.UiLabel20 = New Sunny.UI.UILabel()
        Me.UiLine4 = New Sunny.UI.UILine()
        Me.UiLabel21 = New Sunny.UI.UILabel()
        Me.UiComboBox6 = New Sunny.UI.UIComboBox()
        Me.UiCheckBox3 = New Sunny.UI.UICheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.UiLabel22 = New Sunny.UI.UILabel()
        Me.UiLabel10 = New Sunny.UI.UILabel()
        Me.UiIntegerUpDown5 = New Sunny.UI.UIIntegerUpDown()
        Me.UiLabel13 = New Sunny.UI.UILabel()
        Me.UiIntegerUpDown6 = New Sunny.UI.UIIntegerUpDown()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiSymbolButton4
        '
        Me.UiSymbolButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.UiSymbolButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton4.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton4.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton4.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton4.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton4.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton4.Location = New System.Drawing.Point(308, 581)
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
        Me.UiSymbolButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.UiSymbolButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton3.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton3.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton3.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton3.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.Location = New System.Drawing.Point(199, 581)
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
        'UiLabel4
        '
        Me.UiLabel4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel4.Location = New System.Drawing.Point(330, 9)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel4.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel4.TabIndex = 118
        Me.UiLabel4.Text = "输入地址"
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiIntegerUpDown1
        '
        Me.UiIntegerUpDown1.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiIntegerUpDown1.HasMaximum = True
        Me.UiIntegerUpDown1.HasMinimum = True
        Me.UiIntegerUpDown1.Location = New System.Drawing.Point(434, 6)
        Me.UiIntegerUpDown1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiIntegerUpDown1.Maximum = 99999999
        Me.UiIntegerUpDown1.MaximumEnabled = True
        Me.UiIntegerUpDown1.Minimum = 0
        Me.UiIntegerUpDown1.MinimumEnabled = True
        Me.UiIntegerUpDown1.MinimumSize = New System.Drawing.Size(100, 0)
        Me.UiIntegerUpDown1.Name = "UiIntegerUpDown1"
        Me.UiIntegerUpDown1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiIntegerUpDown1.ShowText = False
        Me.UiIntegerUpDown1.Size = New System.Drawing.Size(141, 29)
        Me.UiIntegerUpDown1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiIntegerUpDown1.TabIndex = 119
        Me.UiIntegerUpDown1.Text = "UiIntegerUpDown1"
        Me.UiIntegerUpDown1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiIntegerUpDown1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel7
        '
        Me.UiLabel7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel7.Location = New System.Drawing.Point(19, 49)
        Me.UiLabel7.Name = "UiLabel7"
        Me.UiLabel7.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel7.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel7.TabIndex = 122
        Me.UiLabel7.Text = "名称"
        Me.UiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel7.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox1
        '
        Me.UiTextBox1.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox1.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox1.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox1.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox1.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox1.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox1.Location = New System.Drawing.Point(139, 46)
        Me.UiTextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox1.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox1.Name = "UiTextBox1"
        Me.UiTextBox1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox1.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox1.ShowText = False
        Me.UiTextBox1.Size = New System.Drawing.Size(313, 29)
        Me.UiTextBox1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox1.TabIndex = 0
        Me.UiTextBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox1.Watermark = ""
        Me.UiTextBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton1
        '
        Me.UiSymbolButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton1.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton1.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton1.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton1.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton1.Location = New System.Drawing.Point(461, 46)
        Me.UiSymbolButton1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton1.Name = "UiSymbolButton1"
        Me.UiSymbolButton1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton1.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton1.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton1.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton1.Size = New System.Drawing.Size(130, 29)
        Me.UiSymbolButton1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiSymbolButton1.Symbol = 61508
        Me.UiSymbolButton1.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton1.SymbolSize = 22
        Me.UiSymbolButton1.TabIndex = 113
        Me.UiSymbolButton1.Text = "字串列表"
        Me.UiSymbolButton1.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine1
        '
        Me.UiLine1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.UiLine1.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiLine1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiLine1.LineDashStyle = Sunny.UI.UILineDashStyle.Solid
        Me.UiLine1.Location = New System.Drawing.Point(1, 566)
        Me.UiLine1.Margin = New System.Windows.Forms.Padding(0)
        Me.UiLine1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine1.Name = "UiLine1"
        Me.UiLine1.Size = New System.Drawing.Size(605, 11)
        Me.UiLine1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLine1.TabIndex = 126
        Me.UiLine1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel2
        '
        Me.UiLabel2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel2.Location = New System.Drawing.Point(3, 49)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(120, 23)
        Me.UiLabel2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel2.TabIndex = 110
        Me.UiLabel2.Text = "计算方法"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiComboBox2.Location = New System.Drawing.Point(123, 46)
        Me.UiComboBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox2.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox2.Name = "UiComboBox2"
        Me.UiComboBox2.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox2.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox2.Size = New System.Drawing.Size(190, 29)
        Me.UiComboBox2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiComboBox2.TabIndex = 111
        Me.UiComboBox2.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox2.Watermark = ""
        Me.UiComboBox2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox3
        '
        Me.UiComboBox3.DataSource = Nothing
        Me.UiComboBox3.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox3.FillColor = System.Drawing.Color.White
        Me.UiComboBox3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox3.ItemHoverColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.UiComboBox3.ItemRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox3.ItemSelectBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox3.ItemSelectForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox3.Location = New System.Drawing.Point(123, 6)
        Me.UiComboBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox3.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox3.Name = "UiComboBox3"
        Me.UiComboBox3.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox3.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox3.Size = New System.Drawing.Size(190, 29)
        Me.UiComboBox3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiComboBox3.TabIndex = 129
        Me.UiComboBox3.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox3.Watermark = ""
        Me.UiComboBox3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel3
        '
        Me.UiLabel3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel3.Location = New System.Drawing.Point(3, 9)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(120, 23)
        Me.UiLabel3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel3.TabIndex = 128
        Me.UiLabel3.Text = "功能码"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel5
        '
        Me.UiLabel5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel5.Location = New System.Drawing.Point(330, 48)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Size = New System.Drawing.Size(104, 25)
        Me.UiLabel5.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel5.TabIndex = 118
        Me.UiLabel5.Text = "起始位"
        Me.UiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiIntegerUpDown2
        '
        Me.UiIntegerUpDown2.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown2.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiIntegerUpDown2.HasMaximum = True
        Me.UiIntegerUpDown2.HasMinimum = True
        Me.UiIntegerUpDown2.Location = New System.Drawing.Point(435, 47)
        Me.UiIntegerUpDown2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiIntegerUpDown2.Maximum = 99999999
        Me.UiIntegerUpDown2.MaximumEnabled = True
        Me.UiIntegerUpDown2.Minimum = 0
        Me.UiIntegerUpDown2.MinimumEnabled = True
        Me.UiIntegerUpDown2.MinimumSize = New System.Drawing.Size(90, 0)
        Me.UiIntegerUpDown2.Name = "UiIntegerUpDown2"
        Me.UiIntegerUpDown2.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiIntegerUpDown2.ShowText = False
        Me.UiIntegerUpDown2.Size = New System.Drawing.Size(140, 27)
        Me.UiIntegerUpDown2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiIntegerUpDown2.TabIndex = 119
        Me.UiIntegerUpDown2.Text = "UiIntegerUpDown1"
        Me.UiIntegerUpDown2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiIntegerUpDown2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel6
        '
        Me.UiLabel6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel6.Location = New System.Drawing.Point(330, 90)
        Me.UiLabel6.Name = "UiLabel6"
        Me.UiLabel6.Size = New System.Drawing.Size(81, 23)
        Me.UiLabel6.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel6.TabIndex = 118
        Me.UiLabel6.Text = "位数"
        Me.UiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiIntegerUpDown3
        '
        Me.UiIntegerUpDown3.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiIntegerUpDown3.HasMaximum = True
        Me.UiIntegerUpDown3.HasMinimum = True
        Me.UiIntegerUpDown3.Location = New System.Drawing.Point(435, 88)
        Me.UiIntegerUpDown3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiIntegerUpDown3.Maximum = 99999999
        Me.UiIntegerUpDown3.MaximumEnabled = True
        Me.UiIntegerUpDown3.Minimum = 0
        Me.UiIntegerUpDown3.MinimumEnabled = True
        Me.UiIntegerUpDown3.MinimumSize = New System.Drawing.Size(90, 0)
        Me.UiIntegerUpDown3.Name = "UiIntegerUpDown3"
        Me.UiIntegerUpDown3.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiIntegerUpDown3.ShowText = False
        Me.UiIntegerUpDown3.Size = New System.Drawing.Size(140, 27)
        Me.UiIntegerUpDown3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiIntegerUpDown3.TabIndex = 119
        Me.UiIntegerUpDown3.Text = "UiIntegerUpDown1"
        Me.UiIntegerUpDown3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiIntegerUpDown3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel8
        '
        Me.UiLabel8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel8.Location = New System.Drawing.Point(3, 90)
        Me.UiLabel8.Name = "UiLabel8"
        Me.UiLabel8.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel8.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel8.TabIndex = 118
        Me.UiLabel8.Text = "输入倍率"
        Me.UiLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel8.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox2
        '
        Me.UiTextBox2.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox2.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox2.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox2.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox2.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox2.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox2.DecimalPlaces = 0
        Me.UiTextBox2.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox2.Location = New System.Drawing.Point(123, 87)
        Me.UiTextBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox2.MaxLength = 9
        Me.UiTextBox2.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox2.Name = "UiTextBox2"
        Me.UiTextBox2.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox2.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox2.ShowText = False
        Me.UiTextBox2.Size = New System.Drawing.Size(190, 29)
        Me.UiTextBox2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox2.TabIndex = 130
        Me.UiTextBox2.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox2.Watermark = ""
        Me.UiTextBox2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel9
        '
        Me.UiLabel9.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel9.Location = New System.Drawing.Point(346, 88)
        Me.UiLabel9.Name = "UiLabel9"
        Me.UiLabel9.Size = New System.Drawing.Size(82, 23)
        Me.UiLabel9.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel9.TabIndex = 118
        Me.UiLabel9.Text = "默认值"
        Me.UiLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel9.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox4
        '
        Me.UiTextBox4.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox4.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox4.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox4.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox4.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox4.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox4.DecimalPlaces = 0
        Me.UiTextBox4.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox4.Location = New System.Drawing.Point(450, 85)
        Me.UiTextBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox4.MaxLength = 9
        Me.UiTextBox4.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox4.Name = "UiTextBox4"
        Me.UiTextBox4.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox4.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox4.ShowText = False
        Me.UiTextBox4.Size = New System.Drawing.Size(141, 29)
        Me.UiTextBox4.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox4.TabIndex = 130
        Me.UiTextBox4.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox4.Watermark = ""
        Me.UiTextBox4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel11
        '
        Me.UiLabel11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel11.Location = New System.Drawing.Point(346, 412)
        Me.UiLabel11.Name = "UiLabel11"
        Me.UiLabel11.Size = New System.Drawing.Size(97, 23)
        Me.UiLabel11.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel11.TabIndex = 118
        Me.UiLabel11.Text = "输出地址"
        Me.UiLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel11.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiIntegerUpDown4
        '
        Me.UiIntegerUpDown4.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown4.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiIntegerUpDown4.HasMaximum = True
        Me.UiIntegerUpDown4.HasMinimum = True
        Me.UiIntegerUpDown4.Location = New System.Drawing.Point(450, 409)
        Me.UiIntegerUpDown4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiIntegerUpDown4.Maximum = 65535
        Me.UiIntegerUpDown4.MaximumEnabled = True
        Me.UiIntegerUpDown4.Minimum = -1
        Me.UiIntegerUpDown4.MinimumEnabled = True
        Me.UiIntegerUpDown4.MinimumSize = New System.Drawing.Size(100, 0)
        Me.UiIntegerUpDown4.Name = "UiIntegerUpDown4"
        Me.UiIntegerUpDown4.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiIntegerUpDown4.ShowText = False
        Me.UiIntegerUpDown4.Size = New System.Drawing.Size(141, 29)
        Me.UiIntegerUpDown4.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiIntegerUpDown4.TabIndex = 119
        Me.UiIntegerUpDown4.Text = "UiIntegerUpDown1"
        Me.UiIntegerUpDown4.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiIntegerUpDown4.Value = -1
        Me.UiIntegerUpDown4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel12
        '
        Me.UiLabel12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel12.Location = New System.Drawing.Point(3, 129)
        Me.UiLabel12.Name = "UiLabel12"
        Me.UiLabel12.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel12.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel12.TabIndex = 118
        Me.UiLabel12.Text = "输入偏移量"
        Me.UiLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel12.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox5
        '
        Me.UiTextBox5.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox5.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox5.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox5.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox5.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox5.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox5.DecimalPlaces = 0
        Me.UiTextBox5.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox5.Location = New System.Drawing.Point(123, 126)
        Me.UiTextBox5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox5.MaxLength = 9
        Me.UiTextBox5.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox5.Name = "UiTextBox5"
        Me.UiTextBox5.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox5.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox5.ShowText = False
        Me.UiTextBox5.Size = New System.Drawing.Size(190, 29)
        Me.UiTextBox5.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox5.TabIndex = 130
        Me.UiTextBox5.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox5.Watermark = ""
        Me.UiTextBox5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine2
        '
        Me.UiLine2.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiLine2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine2.LineColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UiLine2.LineDashStyle = Sunny.UI.UILineDashStyle.Solid
        Me.UiLine2.Location = New System.Drawing.Point(13, 186)
        Me.UiLine2.Margin = New System.Windows.Forms.Padding(0)
        Me.UiLine2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine2.Name = "UiLine2"
        Me.UiLine2.Size = New System.Drawing.Size(580, 11)
        Me.UiLine2.Style = Sunny.UI.UIStyle.Custom
        Me.UiLine2.StyleCustomMode = True
        Me.UiLine2.TabIndex = 126
        Me.UiLine2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine3
        '
        Me.UiLine3.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiLine3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine3.LineColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UiLine3.LineDashStyle = Sunny.UI.UILineDashStyle.Solid
        Me.UiLine3.Location = New System.Drawing.Point(13, 396)
        Me.UiLine3.Margin = New System.Windows.Forms.Padding(0)
        Me.UiLine3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine3.Name = "UiLine3"
        Me.UiLine3.Size = New System.Drawing.Size(580, 11)
        Me.UiLine3.Style = Sunny.UI.UIStyle.Custom
        Me.UiLine3.StyleCustomMode = True
        Me.UiLine3.TabIndex = 126
        Me.UiLine3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel1
        '
        Me.UiLabel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel1.Location = New System.Drawing.Point(19, 412)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel1.TabIndex = 110
        Me.UiLabel1.Text = "输出类型"
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox1
        '
        Me.UiComboBox1.DataSource = Nothing
        Me.UiComboBox1.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox1.FillColor = System.Drawing.Color.White
        Me.UiComboBox1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox1.ItemHoverColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.UiComboBox1.ItemRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox1.ItemSelectBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox1.ItemSelectForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox1.Location = New System.Drawing.Point(139, 409)
        Me.UiComboBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox1.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox1.Name = "UiComboBox1"
        Me.UiComboBox1.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox1.Size = New System.Drawing.Size(190, 29)
        Me.UiComboBox1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiComboBox1.TabIndex = 111
        Me.UiComboBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox1.Watermark = ""
        Me.UiComboBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel14
        '
        Me.UiLabel14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel14.Location = New System.Drawing.Point(19, 451)
        Me.UiLabel14.Name = "UiLabel14"
        Me.UiLabel14.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel14.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel14.TabIndex = 118
        Me.UiLabel14.Text = "输出倍率"
        Me.UiLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel14.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel15
        '
        Me.UiLabel15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel15.Location = New System.Drawing.Point(346, 448)
        Me.UiLabel15.Name = "UiLabel15"
        Me.UiLabel15.Size = New System.Drawing.Size(97, 23)
        Me.UiLabel15.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel15.TabIndex = 118
        Me.UiLabel15.Text = "输出偏移量"
        Me.UiLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel15.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox3
        '
        Me.UiTextBox3.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox3.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox3.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox3.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox3.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox3.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox3.DecimalPlaces = 0
        Me.UiTextBox3.DoubleValue = 1.0R
        Me.UiTextBox3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox3.IntValue = 1
        Me.UiTextBox3.Location = New System.Drawing.Point(139, 448)
        Me.UiTextBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox3.MaxLength = 9
        Me.UiTextBox3.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox3.Name = "UiTextBox3"
        Me.UiTextBox3.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox3.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox3.ShowText = False
        Me.UiTextBox3.Size = New System.Drawing.Size(190, 29)
        Me.UiTextBox3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox3.TabIndex = 130
        Me.UiTextBox3.Text = "1"
        Me.UiTextBox3.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox3.Watermark = ""
        Me.UiTextBox3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox6
        '
        Me.UiTextBox6.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox6.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox6.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox6.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox6.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox6.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox6.DecimalPlaces = 0
        Me.UiTextBox6.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox6.Location = New System.Drawing.Point(450, 445)
        Me.UiTextBox6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox6.MaxLength = 9
        Me.UiTextBox6.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox6.Name = "UiTextBox6"
        Me.UiTextBox6.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox6.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox6.ShowText = False
        Me.UiTextBox6.Size = New System.Drawing.Size(141, 29)
        Me.UiTextBox6.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox6.TabIndex = 130
        Me.UiTextBox6.Text = "0"
        Me.UiTextBox6.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox6.Watermark = ""
        Me.UiTextBox6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel16
        '
        Me.UiLabel16.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel16.Location = New System.Drawing.Point(346, 127)
        Me.UiLabel16.Name = "UiLabel16"
        Me.UiLabel16.Size = New System.Drawing.Size(81, 23)
        Me.UiLabel16.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel16.TabIndex = 132
        Me.UiLabel16.Text = "单位"
        Me.UiLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel16.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox4
        '
        Me.UiComboBox4.DataSource = Nothing
        Me.UiComboBox4.FillColor = System.Drawing.Color.White
        Me.UiComboBox4.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox4.ItemHoverColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.UiComboBox4.ItemRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox4.ItemSelectBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox4.ItemSelectForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox4.Location = New System.Drawing.Point(450, 124)
        Me.UiComboBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox4.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox4.Name = "UiComboBox4"
        Me.UiComboBox4.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox4.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox4.Size = New System.Drawing.Size(141, 29)
        Me.UiComboBox4.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiComboBox4.TabIndex = 131
        Me.UiComboBox4.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox4.Watermark = ""
        Me.UiComboBox4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox7
        '
        Me.UiTextBox7.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox7.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox7.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox7.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox7.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox7.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox7.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox7.Location = New System.Drawing.Point(139, 85)
        Me.UiTextBox7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox7.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox7.Name = "UiTextBox7"
        Me.UiTextBox7.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox7.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox7.ShowText = False
        Me.UiTextBox7.Size = New System.Drawing.Size(190, 29)
        Me.UiTextBox7.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox7.TabIndex = 20
        Me.UiTextBox7.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox7.Watermark = ""
        Me.UiTextBox7.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel17
        '
        Me.UiLabel17.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel17.Location = New System.Drawing.Point(19, 88)
        Me.UiLabel17.Name = "UiLabel17"
        Me.UiLabel17.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel17.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel17.TabIndex = 122
        Me.UiLabel17.Text = "中文显示"
        Me.UiLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel17.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox8
        '
        Me.UiTextBox8.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox8.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox8.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox8.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox8.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox8.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox8.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox8.Location = New System.Drawing.Point(139, 124)
        Me.UiTextBox8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox8.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox8.Name = "UiTextBox8"
        Me.UiTextBox8.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox8.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox8.ShowText = False
        Me.UiTextBox8.Size = New System.Drawing.Size(190, 29)
        Me.UiTextBox8.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox8.TabIndex = 10
        Me.UiTextBox8.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox8.Watermark = ""
        Me.UiTextBox8.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel18
        '
        Me.UiLabel18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel18.Location = New System.Drawing.Point(19, 127)
        Me.UiLabel18.Name = "UiLabel18"
        Me.UiLabel18.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel18.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel18.TabIndex = 122
        Me.UiLabel18.Text = "英文显示"
        Me.UiLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel18.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiCheckBox1
        '
        Me.UiCheckBox1.CheckBoxColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiCheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiCheckBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiCheckBox1.Location = New System.Drawing.Point(19, 159)
        Me.UiCheckBox1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiCheckBox1.Name = "UiCheckBox1"
        Me.UiCheckBox1.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiCheckBox1.Size = New System.Drawing.Size(275, 29)
        Me.UiCheckBox1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiCheckBox1.TabIndex = 133
        Me.UiCheckBox1.Text = "通信状态"
        Me.UiCheckBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiCheckBox2
        '
        Me.UiCheckBox2.CheckBoxColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiCheckBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiCheckBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiCheckBox2.Location = New System.Drawing.Point(345, 160)
        Me.UiCheckBox2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiCheckBox2.Name = "UiCheckBox2"
        Me.UiCheckBox2.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiCheckBox2.Size = New System.Drawing.Size(248, 29)
        Me.UiCheckBox2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiCheckBox2.TabIndex = 133
        Me.UiCheckBox2.Text = "报警状态"
        Me.UiCheckBox2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel19
        '
        Me.UiLabel19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel19.Location = New System.Drawing.Point(19, 203)
        Me.UiLabel19.Name = "UiLabel19"
        Me.UiLabel19.Size = New System.Drawing.Size(120, 23)
        Me.UiLabel19.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel19.TabIndex = 128
        Me.UiLabel19.Text = "输入类型"
        Me.UiLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel19.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox5
        '
        Me.UiComboBox5.DataSource = Nothing
        Me.UiComboBox5.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox5.FillColor = System.Drawing.Color.White
        Me.UiComboBox5.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox5.ItemHoverColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.UiComboBox5.ItemRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox5.ItemSelectBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox5.ItemSelectForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox5.Location = New System.Drawing.Point(139, 200)
        Me.UiComboBox5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox5.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox5.Name = "UiComboBox5"
        Me.UiComboBox5.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox5.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox5.Size = New System.Drawing.Size(313, 29)
        Me.UiComboBox5.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiComboBox5.TabIndex = 129
        Me.UiComboBox5.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox5.Watermark = ""
        Me.UiComboBox5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox9
        '
        Me.UiTextBox9.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox9.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox9.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox9.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox9.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox9.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox9.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox9.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox9.Location = New System.Drawing.Point(419, 123)
        Me.UiTextBox9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox9.MaxLength = 8
        Me.UiTextBox9.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox9.Name = "UiTextBox9"
        Me.UiTextBox9.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox9.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox9.ShowText = False
        Me.UiTextBox9.Size = New System.Drawing.Size(190, 29)
        Me.UiTextBox9.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox9.TabIndex = 0
        Me.UiTextBox9.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox9.Visible = False
        Me.UiTextBox9.Watermark = ""
        Me.UiTextBox9.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel20
        '
        Me.UiLabel20.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel20.Location = New System.Drawing.Point(336, 126)
        Me.UiLabel20.Name = "UiLabel20"
        Me.UiLabel20.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel20.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel20.TabIndex = 122
        Me.UiLabel20.Text = "帧ID(0x)"
        Me.UiLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel20.Visible = False
        Me.UiLabel20.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine4
        '
        Me.UiLine4.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiLine4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine4.LineColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UiLine4.LineDashStyle = Sunny.UI.UILineDashStyle.Solid
        Me.UiLine4.Location = New System.Drawing.Point(13, 486)
        Me.UiLine4.Margin = New System.Windows.Forms.Padding(0)
        Me.UiLine4.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine4.Name = "UiLine4"
        Me.UiLine4.Size = New System.Drawing.Size(580, 11)
        Me.UiLine4.Style = Sunny.UI.UIStyle.Custom
        Me.UiLine4.StyleCustomMode = True
        Me.UiLine4.TabIndex = 126
        Me.UiLine4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel21
        '
        Me.UiLabel21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel21.Location = New System.Drawing.Point(19, 504)
        Me.UiLabel21.Name = "UiLabel21"
        Me.UiLabel21.Size = New System.Drawing.Size(113, 23)
        Me.UiLabel21.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel21.TabIndex = 110
        Me.UiLabel21.Text = "存盘周期"
        Me.UiLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel21.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox6
        '
        Me.UiComboBox6.DataSource = Nothing
        Me.UiComboBox6.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox6.FillColor = System.Drawing.Color.White
        Me.UiComboBox6.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox6.ItemHoverColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.UiComboBox6.ItemRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox6.ItemSelectBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox6.ItemSelectForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox6.Location = New System.Drawing.Point(139, 501)
        Me.UiComboBox6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox6.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox6.Name = "UiComboBox6"
        Me.UiComboBox6.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox6.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox6.Size = New System.Drawing.Size(190, 29)
        Me.UiComboBox6.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiComboBox6.TabIndex = 111
        Me.UiComboBox6.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox6.Watermark = ""
        Me.UiComboBox6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiCheckBox3
        '
        Me.UiCheckBox3.CheckBoxColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiCheckBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiCheckBox3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiCheckBox3.Location = New System.Drawing.Point(22, 537)
        Me.UiCheckBox3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiCheckBox3.Name = "UiCheckBox3"
        Me.UiCheckBox3.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiCheckBox3.Size = New System.Drawing.Size(534, 29)
        Me.UiCheckBox3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiCheckBox3.TabIndex = 133
        Me.UiCheckBox3.Text = "存盘后新值归零"
        Me.UiCheckBox3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.UiLabel2)
        Me.Panel1.Controls.Add(Me.UiComboBox2)
        Me.Panel1.Controls.Add(Me.UiLabel22)
        Me.Panel1.Controls.Add(Me.UiLabel4)
        Me.Panel1.Controls.Add(Me.UiIntegerUpDown1)
        Me.Panel1.Controls.Add(Me.UiLabel8)
        Me.Panel1.Controls.Add(Me.UiTextBox5)
        Me.Panel1.Controls.Add(Me.UiLabel5)
        Me.Panel1.Controls.Add(Me.UiLabel12)
        Me.Panel1.Controls.Add(Me.UiIntegerUpDown2)
        Me.Panel1.Controls.Add(Me.UiTextBox2)
        Me.Panel1.Controls.Add(Me.UiLabel3)
        Me.Panel1.Controls.Add(Me.UiLabel6)
        Me.Panel1.Controls.Add(Me.UiComboBox3)
        Me.Panel1.Controls.Add(Me.UiIntegerUpDown3)
        Me.Panel1.Controls.Add(Me.UiTextBox9)
        Me.Panel1.Controls.Add(Me.UiLabel20)
        Me.Panel1.Location = New System.Drawing.Point(16, 236)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(577, 160)
        Me.Panel1.TabIndex = 134
        '
        'UiLabel22
        '
        Me.UiLabel22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel22.Location = New System.Drawing.Point(329, 32)
        Me.UiLabel22.Name = "UiLabel22"
        Me.UiLabel22.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel22.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel22.TabIndex = 118
        Me.UiLabel22.Text = "起始字节"
        Me.UiLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel22.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel10
        '
        Me.UiLabel10.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel10.Location = New System.Drawing.Point(607, 405)
        Me.UiLabel10.Name = "UiLabel10"
        Me.UiLabel10.Size = New System.Drawing.Size(59, 23)
        Me.UiLabel10.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel10.TabIndex = 118
        Me.UiLabel10.Text = "起始位"
        Me.UiLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel10.Visible = False
        Me.UiLabel10.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiIntegerUpDown5
        '
        Me.UiIntegerUpDown5.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown5.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiIntegerUpDown5.HasMaximum = True
        Me.UiIntegerUpDown5.HasMinimum = True
        Me.UiIntegerUpDown5.Location = New System.Drawing.Point(716, 403)
        Me.UiIntegerUpDown5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiIntegerUpDown5.Maximum = 99999999
        Me.UiIntegerUpDown5.MaximumEnabled = True
        Me.UiIntegerUpDown5.Minimum = 0
        Me.UiIntegerUpDown5.MinimumEnabled = True
        Me.UiIntegerUpDown5.MinimumSize = New System.Drawing.Size(90, 0)
        Me.UiIntegerUpDown5.Name = "UiIntegerUpDown5"
        Me.UiIntegerUpDown5.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiIntegerUpDown5.ShowText = False
        Me.UiIntegerUpDown5.Size = New System.Drawing.Size(110, 27)
        Me.UiIntegerUpDown5.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiIntegerUpDown5.TabIndex = 119
        Me.UiIntegerUpDown5.Text = "UiIntegerUpDown1"
        Me.UiIntegerUpDown5.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiIntegerUpDown5.Visible = False
        Me.UiIntegerUpDown5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel13
        '
        Me.UiLabel13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel13.Location = New System.Drawing.Point(607, 444)
        Me.UiLabel13.Name = "UiLabel13"
        Me.UiLabel13.Size = New System.Drawing.Size(58, 23)
        Me.UiLabel13.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel13.TabIndex = 118
        Me.UiLabel13.Text = "位数"
        Me.UiLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel13.Visible = False
        Me.UiLabel13.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiIntegerUpDown6
        '
        Me.UiIntegerUpDown6.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown6.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiIntegerUpDown6.HasMaximum = True
        Me.UiIntegerUpDown6.HasMinimum = True
        Me.UiIntegerUpDown6.Location = New System.Drawing.Point(716, 442)
        Me.UiIntegerUpDown6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiIntegerUpDown6.Maximum = 99999999
        Me.UiIntegerUpDown6.MaximumEnabled = True
        Me.UiIntegerUpDown6.Minimum = 0
        Me.UiIntegerUpDown6.MinimumEnabled = True
        Me.UiIntegerUpDown6.MinimumSize = New System.Drawing.Size(90, 0)
        Me.UiIntegerUpDown6.Name = "UiIntegerUpDown6"
        Me.UiIntegerUpDown6.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiIntegerUpDown6.ShowText = False
        Me.UiIntegerUpDown6.Size = New System.Drawing.Size(110, 27)
        Me.UiIntegerUpDown6.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiIntegerUpDown6.TabIndex = 119
        Me.UiIntegerUpDown6.Text = "UiIntegerUpDown1"
        Me.UiIntegerUpDown6.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiIntegerUpDown6.Visible = False
        Me.UiIntegerUpDown6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Frm_AddVariable
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(609, 625)
        Me.ControlBoxFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Controls.Add(Me.UiLabel19)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.UiLine2)
        Me.Controls.Add(Me.UiCheckBox3)
        Me.Controls.Add(Me.UiCheckBox1)
        Me.Controls.Add(Me.UiLabel16)
        Me.Controls.Add(Me.UiComboBox4)
        Me.Controls.Add(Me.UiIntegerUpDown4)
        Me.Controls.Add(Me.UiTextBox4)
        Me.Controls.Add(Me.UiTextBox6)
        Me.Controls.Add(Me.UiTextBox3)
        Me.Controls.Add(Me.UiLabel18)
        Me.Controls.Add(Me.UiLabel17)
        Me.Controls.Add(Me.UiTextBox8)
        Me.Controls.Add(Me.UiComboBox5)
        Me.Controls.Add(Me.UiLabel7)
        Me.Controls.Add(Me.UiTextBox7)
        Me.Controls.Add(Me.UiTextBox1)
        Me.Controls.Add(Me.UiLabel9)
        Me.Controls.Add(Me.UiIntegerUpDown6)
        Me.Controls.Add(Me.UiLabel15)
        Me.Controls.Add(Me.UiLabel14)
        Me.Controls.Add(Me.UiLabel13)
        Me.Controls.Add(Me.UiIntegerUpDown5)
        Me.Controls.Add(Me.UiLabel10)
        Me.Controls.Add(Me.UiLabel11)
        Me.Controls.Add(Me.UiSymbolButton4)
        Me.Controls.Add(Me.UiSymbolButton1)
        Me.Controls.Add(Me.UiSymbolButton3)
        Me.Controls.Add(Me.UiComboBox6)
        Me.Controls.Add(Me.UiComboBox1)
        Me.Controls.Add(Me.UiLabel21)
        Me.Controls.Add(Me.UiLabel1)
        Me.Controls.Add(Me.UiLine4)
        Me.Controls.Add(Me.UiLine3)
        Me.Controls.Add(Me.UiLine1)
        Me.Controls.Add(Me.UiCheckBox2)
        Me.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_AddVariable"
        Me.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.ShowInTaskbar = False
        Me.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.StyleCustomMode = True
        Me.Text = "增加计算量"
        Me.TextAlignment = System.Drawing.StringAlignment.Center
        Me.TitleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.TitleFont = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ZoomScaleRect = New System.Drawing.Rectangle(15, 15, 800, 450)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents UiSymbolButton4 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Friend WithEvents UiLabel4 As Sunny.UI.UILabel
    Friend WithEvents UiIntegerUpDown1 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiLabel7 As Sunny.UI.UILabel
    Friend WithEvents UiTextBox1 As Sunny.UI.UITextBox
    Private WithEvents UiSymbolButton1 As Sunny.UI.UISymbolButton
    Friend WithEvents UiLine1 As Sunny.UI.UILine
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox2 As Sunny.UI.UIComboBox
    Friend WithEvents UiComboBox3 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel3 As Sunny.UI.UILabel
    Friend WithEvents UiLabel5 As Sunny.UI.UILabel
    Friend WithEvents UiIntegerUpDown2 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiLabel6 As Sunny.UI.UILabel
    Friend WithEvents UiIntegerUpDown3 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiLabel8 As Sunny.UI.UILabel
    Friend WithEvents UiTextBox2 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel9 As Sunny.UI.UILabel
    Friend WithEvents UiTextBox4 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel11 As Sunny.UI.UILabel
    Friend WithEvents UiIntegerUpDown4 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiLabel12 As Sunny.UI.UILabel
    Friend WithEvents UiTextBox5 As Sunny.UI.UITextBox
    Friend WithEvents UiLine2 As Sunny.UI.UILine
    Friend WithEvents UiLine3 As Sunny.UI.UILine
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox1 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel14 As Sunny.UI.UILabel
    Friend WithEvents UiLabel15 As Sunny.UI.UILabel
    Friend WithEvents UiTextBox3 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox6 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel16 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox4 As Sunny.UI.UIComboBox
    Friend WithEvents UiTextBox7 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel17 As Sunny.UI.UILabel
    Friend WithEvents UiTextBox8 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel18 As Sunny.UI.UILabel
    Friend WithEvents UiCheckBox1 As Sunny.UI.UICheckBox
    Friend WithEvents UiCheckBox2 As Sunny.UI.UICheckBox
    Friend WithEvents UiLabel19 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox5 As Sunny.UI.UIComboBox
    Friend WithEvents UiTextBox9 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel20 As Sunny.UI.UILabel
    Friend WithEvents UiLine4 As Sunny.UI.UILine
    Friend WithEvents UiLabel21 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox6 As Sunny.UI.UIComboBox
    Friend WithEvents UiCheckBox3 As Sunny.UI.UICheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UiLabel22 As Sunny.UI.UILabel
    Friend WithEvents UiLabel10 As Sunny.UI.UILabel
    Friend WithEvents UiIntegerUpDown5 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiLabel13 As Sunny.UI.UILabel
    Friend WithEvents UiIntegerUpDown6 As Sunny.UI.UIIntegerUpDown
End Class
