<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_BindVariable
    Inherits Sunny.UI.UIForm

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
        Me.UiSymbolButton4 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton3 = New Sunny.UI.UISymbolButton()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiComboBox1 = New Sunny.UI.UIComboBox()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.UiIntegerUpDown1 = New Sunny.UI.UIIntegerUpDown()
        Me.UiLabel7 = New Sunny.UI.UILabel()
        Me.txtVarbName = New Sunny.UI.UITextBox()
        Me.UiSymbolButton1 = New Sunny.UI.UISymbolButton()
        Me.UiLine1 = New Sunny.UI.UILine()
        Me.UiCheckBox1 = New Sunny.UI.UICheckBox()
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
        Me.UiTextBox3 = New Sunny.UI.UITextBox()
        Me.UiSymbolButton2 = New Sunny.UI.UISymbolButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.UiTextBox4 = New Sunny.UI.UITextBox()
        Me.UiLabel10 = New Sunny.UI.UILabel()
        Me.UiLabel9 = New Sunny.UI.UILabel()
        Me.txtVarbID = New Sunny.UI.UITextBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.UiSymbolButton4.Location = New System.Drawing.Point(244, 439)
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
        Me.UiSymbolButton3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.UiSymbolButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton3.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton3.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton3.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton3.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.Location = New System.Drawing.Point(135, 439)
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
        Me.UiLabel1.Location = New System.Drawing.Point(6, 4)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel1.TabIndex = 110
        Me.UiLabel1.Text = "类型"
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
        Me.UiComboBox1.Location = New System.Drawing.Point(126, 1)
        Me.UiComboBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox1.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox1.Name = "UiComboBox1"
        Me.UiComboBox1.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox1.Size = New System.Drawing.Size(191, 29)
        Me.UiComboBox1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiComboBox1.TabIndex = 111
        Me.UiComboBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox1.Watermark = ""
        Me.UiComboBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel4
        '
        Me.UiLabel4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel4.Location = New System.Drawing.Point(6, 121)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel4.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel4.TabIndex = 118
        Me.UiLabel4.Text = "地址"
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
        Me.UiIntegerUpDown1.Location = New System.Drawing.Point(126, 118)
        Me.UiIntegerUpDown1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiIntegerUpDown1.Maximum = 99999999
        Me.UiIntegerUpDown1.MaximumEnabled = True
        Me.UiIntegerUpDown1.Minimum = 0
        Me.UiIntegerUpDown1.MinimumEnabled = True
        Me.UiIntegerUpDown1.MinimumSize = New System.Drawing.Size(100, 0)
        Me.UiIntegerUpDown1.Name = "UiIntegerUpDown1"
        Me.UiIntegerUpDown1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiIntegerUpDown1.ShowText = False
        Me.UiIntegerUpDown1.Size = New System.Drawing.Size(191, 29)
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
        Me.UiLabel7.Text = "计算量"
        Me.UiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel7.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'txtVarbName
        '
        Me.txtVarbName.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.txtVarbName.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.txtVarbName.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.txtVarbName.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.txtVarbName.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.txtVarbName.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.txtVarbName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVarbName.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtVarbName.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtVarbName.Location = New System.Drawing.Point(174, 46)
        Me.txtVarbName.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtVarbName.MinimumSize = New System.Drawing.Size(1, 16)
        Me.txtVarbName.Name = "txtVarbName"
        Me.txtVarbName.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.RightTop Or Sunny.UI.UICornerRadiusSides.RightBottom), Sunny.UI.UICornerRadiusSides)
        Me.txtVarbName.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.txtVarbName.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.txtVarbName.ShowText = False
        Me.txtVarbName.Size = New System.Drawing.Size(252, 29)
        Me.txtVarbName.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.txtVarbName.TabIndex = 0
        Me.txtVarbName.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtVarbName.Watermark = ""
        Me.txtVarbName.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiSymbolButton1.Location = New System.Drawing.Point(324, 1)
        Me.UiSymbolButton1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton1.Name = "UiSymbolButton1"
        Me.UiSymbolButton1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton1.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton1.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton1.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton1.Size = New System.Drawing.Size(89, 29)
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
        Me.UiLine1.Location = New System.Drawing.Point(1, 427)
        Me.UiLine1.Margin = New System.Windows.Forms.Padding(0)
        Me.UiLine1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine1.Name = "UiLine1"
        Me.UiLine1.Size = New System.Drawing.Size(475, 11)
        Me.UiLine1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLine1.TabIndex = 126
        Me.UiLine1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiCheckBox1
        '
        Me.UiCheckBox1.CheckBoxColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiCheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiCheckBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiCheckBox1.Location = New System.Drawing.Point(18, 401)
        Me.UiCheckBox1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiCheckBox1.Name = "UiCheckBox1"
        Me.UiCheckBox1.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiCheckBox1.Size = New System.Drawing.Size(266, 29)
        Me.UiCheckBox1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiCheckBox1.TabIndex = 127
        Me.UiCheckBox1.Text = "连续绑定"
        Me.UiCheckBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel2
        '
        Me.UiLabel2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel2.Location = New System.Drawing.Point(6, 43)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(98, 23)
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
        Me.UiComboBox2.Location = New System.Drawing.Point(126, 40)
        Me.UiComboBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox2.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox2.Name = "UiComboBox2"
        Me.UiComboBox2.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox2.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox2.Size = New System.Drawing.Size(287, 29)
        Me.UiComboBox2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiComboBox2.TabIndex = 111
        Me.UiComboBox2.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox2.Watermark = ""
        Me.UiComboBox2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox3
        '
        Me.UiComboBox3.DataSource = Nothing
        Me.UiComboBox3.FillColor = System.Drawing.Color.White
        Me.UiComboBox3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox3.ItemHoverColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.UiComboBox3.ItemRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox3.Items.AddRange(New Object() {"01", "03", "04", "02"})
        Me.UiComboBox3.ItemSelectBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox3.ItemSelectForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox3.Location = New System.Drawing.Point(126, 157)
        Me.UiComboBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox3.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox3.Name = "UiComboBox3"
        Me.UiComboBox3.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox3.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox3.Size = New System.Drawing.Size(191, 29)
        Me.UiComboBox3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiComboBox3.TabIndex = 129
        Me.UiComboBox3.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox3.Watermark = ""
        Me.UiComboBox3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel3
        '
        Me.UiLabel3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel3.Location = New System.Drawing.Point(6, 160)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel3.TabIndex = 128
        Me.UiLabel3.Text = "功能码"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel5
        '
        Me.UiLabel5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel5.Location = New System.Drawing.Point(6, 238)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Size = New System.Drawing.Size(98, 23)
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
        Me.UiIntegerUpDown2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiIntegerUpDown2.HasMaximum = True
        Me.UiIntegerUpDown2.HasMinimum = True
        Me.UiIntegerUpDown2.Location = New System.Drawing.Point(126, 235)
        Me.UiIntegerUpDown2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiIntegerUpDown2.Maximum = 99999999
        Me.UiIntegerUpDown2.MaximumEnabled = True
        Me.UiIntegerUpDown2.Minimum = 0
        Me.UiIntegerUpDown2.MinimumEnabled = True
        Me.UiIntegerUpDown2.MinimumSize = New System.Drawing.Size(100, 0)
        Me.UiIntegerUpDown2.Name = "UiIntegerUpDown2"
        Me.UiIntegerUpDown2.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiIntegerUpDown2.ShowText = False
        Me.UiIntegerUpDown2.Size = New System.Drawing.Size(191, 29)
        Me.UiIntegerUpDown2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiIntegerUpDown2.TabIndex = 119
        Me.UiIntegerUpDown2.Text = "UiIntegerUpDown1"
        Me.UiIntegerUpDown2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiIntegerUpDown2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel6
        '
        Me.UiLabel6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel6.Location = New System.Drawing.Point(6, 277)
        Me.UiLabel6.Name = "UiLabel6"
        Me.UiLabel6.Size = New System.Drawing.Size(98, 23)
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
        Me.UiIntegerUpDown3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiIntegerUpDown3.HasMaximum = True
        Me.UiIntegerUpDown3.HasMinimum = True
        Me.UiIntegerUpDown3.Location = New System.Drawing.Point(126, 274)
        Me.UiIntegerUpDown3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiIntegerUpDown3.Maximum = 99999999
        Me.UiIntegerUpDown3.MaximumEnabled = True
        Me.UiIntegerUpDown3.Minimum = 0
        Me.UiIntegerUpDown3.MinimumEnabled = True
        Me.UiIntegerUpDown3.MinimumSize = New System.Drawing.Size(100, 0)
        Me.UiIntegerUpDown3.Name = "UiIntegerUpDown3"
        Me.UiIntegerUpDown3.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiIntegerUpDown3.ShowText = False
        Me.UiIntegerUpDown3.Size = New System.Drawing.Size(191, 29)
        Me.UiIntegerUpDown3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiIntegerUpDown3.TabIndex = 119
        Me.UiIntegerUpDown3.Text = "UiIntegerUpDown1"
        Me.UiIntegerUpDown3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiIntegerUpDown3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel8
        '
        Me.UiLabel8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel8.Location = New System.Drawing.Point(6, 199)
        Me.UiLabel8.Name = "UiLabel8"
        Me.UiLabel8.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel8.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel8.TabIndex = 118
        Me.UiLabel8.Text = "倍率"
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
        Me.UiTextBox2.Location = New System.Drawing.Point(126, 196)
        Me.UiTextBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox2.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox2.Name = "UiTextBox2"
        Me.UiTextBox2.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox2.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox2.ShowText = False
        Me.UiTextBox2.Size = New System.Drawing.Size(191, 29)
        Me.UiTextBox2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox2.TabIndex = 130
        Me.UiTextBox2.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox2.Watermark = ""
        Me.UiTextBox2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiTextBox3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox3.Location = New System.Drawing.Point(324, 118)
        Me.UiTextBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox3.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox3.Name = "UiTextBox3"
        Me.UiTextBox3.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox3.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox3.ShowText = False
        Me.UiTextBox3.Size = New System.Drawing.Size(40, 29)
        Me.UiTextBox3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox3.TabIndex = 50
        Me.UiTextBox3.Text = "0"
        Me.UiTextBox3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTextBox3.Type = Sunny.UI.UITextBox.UIEditType.Integer
        Me.UiTextBox3.Visible = False
        Me.UiTextBox3.Watermark = ""
        Me.UiTextBox3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton2
        '
        Me.UiSymbolButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton2.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton2.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton2.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton2.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton2.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton2.Location = New System.Drawing.Point(433, 46)
        Me.UiSymbolButton2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton2.Name = "UiSymbolButton2"
        Me.UiSymbolButton2.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton2.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton2.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton2.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton2.Size = New System.Drawing.Size(37, 29)
        Me.UiSymbolButton2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiSymbolButton2.Symbol = 61761
        Me.UiSymbolButton2.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton2.SymbolSize = 22
        Me.UiSymbolButton2.TabIndex = 113
        Me.UiSymbolButton2.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.UiLabel1)
        Me.Panel1.Controls.Add(Me.UiTextBox2)
        Me.Panel1.Controls.Add(Me.UiLabel8)
        Me.Panel1.Controls.Add(Me.UiTextBox4)
        Me.Panel1.Controls.Add(Me.UiLabel2)
        Me.Panel1.Controls.Add(Me.UiComboBox3)
        Me.Panel1.Controls.Add(Me.UiComboBox1)
        Me.Panel1.Controls.Add(Me.UiLabel3)
        Me.Panel1.Controls.Add(Me.UiLabel10)
        Me.Panel1.Controls.Add(Me.UiComboBox2)
        Me.Panel1.Controls.Add(Me.UiSymbolButton1)
        Me.Panel1.Controls.Add(Me.UiLabel9)
        Me.Panel1.Controls.Add(Me.UiLabel4)
        Me.Panel1.Controls.Add(Me.UiIntegerUpDown1)
        Me.Panel1.Controls.Add(Me.UiTextBox3)
        Me.Panel1.Controls.Add(Me.UiLabel5)
        Me.Panel1.Controls.Add(Me.UiIntegerUpDown2)
        Me.Panel1.Controls.Add(Me.UiIntegerUpDown3)
        Me.Panel1.Controls.Add(Me.UiLabel6)
        Me.Panel1.Location = New System.Drawing.Point(13, 82)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(461, 313)
        Me.Panel1.TabIndex = 131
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
        Me.UiTextBox4.Location = New System.Drawing.Point(126, 79)
        Me.UiTextBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox4.MaxLength = 9
        Me.UiTextBox4.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox4.Name = "UiTextBox4"
        Me.UiTextBox4.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox4.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox4.ShowText = False
        Me.UiTextBox4.Size = New System.Drawing.Size(160, 29)
        Me.UiTextBox4.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox4.TabIndex = 130
        Me.UiTextBox4.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox4.Watermark = ""
        Me.UiTextBox4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel10
        '
        Me.UiLabel10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel10.Location = New System.Drawing.Point(365, 121)
        Me.UiLabel10.Name = "UiLabel10"
        Me.UiLabel10.Size = New System.Drawing.Size(64, 23)
        Me.UiLabel10.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel10.TabIndex = 122
        Me.UiLabel10.Text = "(递增)"
        Me.UiLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel10.Visible = False
        Me.UiLabel10.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel9
        '
        Me.UiLabel9.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel9.Location = New System.Drawing.Point(6, 82)
        Me.UiLabel9.Name = "UiLabel9"
        Me.UiLabel9.Size = New System.Drawing.Size(120, 23)
        Me.UiLabel9.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel9.TabIndex = 118
        Me.UiLabel9.Text = "默认值"
        Me.UiLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel9.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'txtVarbID
        '
        Me.txtVarbID.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.txtVarbID.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.txtVarbID.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.txtVarbID.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.txtVarbID.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.txtVarbID.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.txtVarbID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVarbID.Enabled = False
        Me.txtVarbID.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtVarbID.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtVarbID.Location = New System.Drawing.Point(139, 46)
        Me.txtVarbID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtVarbID.MinimumSize = New System.Drawing.Size(1, 16)
        Me.txtVarbID.Name = "txtVarbID"
        Me.txtVarbID.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.LeftTop Or Sunny.UI.UICornerRadiusSides.LeftBottom), Sunny.UI.UICornerRadiusSides)
        Me.txtVarbID.ReadOnly = True
        Me.txtVarbID.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.txtVarbID.RectSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Top Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Left) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.txtVarbID.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.txtVarbID.ShowText = False
        Me.txtVarbID.Size = New System.Drawing.Size(36, 29)
        Me.txtVarbID.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.txtVarbID.TabIndex = 0
        Me.txtVarbID.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtVarbID.Watermark = ""
        Me.txtVarbID.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Frm_BindVariable
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(477, 480)
        Me.ControlBoxFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Controls.Add(Me.txtVarbName)
        Me.Controls.Add(Me.UiSymbolButton4)
        Me.Controls.Add(Me.UiSymbolButton3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.UiCheckBox1)
        Me.Controls.Add(Me.UiLine1)
        Me.Controls.Add(Me.UiLabel7)
        Me.Controls.Add(Me.txtVarbID)
        Me.Controls.Add(Me.UiSymbolButton2)
        Me.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_BindVariable"
        Me.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.StyleCustomMode = True
        Me.Text = "绑定计算量"
        Me.TextAlignment = System.Drawing.StringAlignment.Center
        Me.TitleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.TitleFont = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ZoomScaleRect = New System.Drawing.Rectangle(15, 15, 800, 450)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents UiSymbolButton4 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox1 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel4 As Sunny.UI.UILabel
    Friend WithEvents UiIntegerUpDown1 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiLabel7 As Sunny.UI.UILabel
    Friend WithEvents txtVarbName As Sunny.UI.UITextBox
    Private WithEvents UiSymbolButton1 As Sunny.UI.UISymbolButton
    Friend WithEvents UiLine1 As Sunny.UI.UILine
    Friend WithEvents UiCheckBox1 As Sunny.UI.UICheckBox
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
    Friend WithEvents UiTextBox3 As Sunny.UI.UITextBox
    Private WithEvents UiSymbolButton2 As Sunny.UI.UISymbolButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UiLabel10 As Sunny.UI.UILabel
    Friend WithEvents txtVarbID As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox4 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel9 As Sunny.UI.UILabel
End Class
