<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_AddConfigItem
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
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.UiSymbolButton4 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton3 = New Sunny.UI.UISymbolButton()
        Me.UiLabel7 = New Sunny.UI.UILabel()
        Me.UiTextBox1 = New Sunny.UI.UITextBox()
        Me.UiTextBox2 = New Sunny.UI.UITextBox()
        Me.UiLine1 = New Sunny.UI.UILine()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiComboBox2 = New Sunny.UI.UIComboBox()
        Me.UiTextBox3 = New Sunny.UI.UITextBox()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.UiComboBox3 = New Sunny.UI.UIComboBox()
        Me.UiSymbolButton1 = New Sunny.UI.UISymbolButton()
        Me.UiLine2 = New Sunny.UI.UILine()
        Me.UiIntegerUpDown4 = New Sunny.UI.UIIntegerUpDown()
        Me.UiTextBox6 = New Sunny.UI.UITextBox()
        Me.UiTextBox4 = New Sunny.UI.UITextBox()
        Me.UiLabel15 = New Sunny.UI.UILabel()
        Me.UiLabel14 = New Sunny.UI.UILabel()
        Me.UiLabel11 = New Sunny.UI.UILabel()
        Me.UiComboBox1 = New Sunny.UI.UIComboBox()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.SuspendLayout()
        '
        'UiLabel2
        '
        Me.UiLabel2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel2.Location = New System.Drawing.Point(19, 49)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel2.TabIndex = 110
        Me.UiLabel2.Text = "名称"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiSymbolButton4.Location = New System.Drawing.Point(322, 374)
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
        Me.UiSymbolButton3.Location = New System.Drawing.Point(213, 374)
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
        'UiLabel7
        '
        Me.UiLabel7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel7.Location = New System.Drawing.Point(19, 129)
        Me.UiLabel7.Name = "UiLabel7"
        Me.UiLabel7.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel7.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel7.TabIndex = 120
        Me.UiLabel7.Text = "单位"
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
        Me.UiTextBox1.Location = New System.Drawing.Point(140, 46)
        Me.UiTextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox1.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox1.Name = "UiTextBox1"
        Me.UiTextBox1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox1.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox1.ShowText = False
        Me.UiTextBox1.Size = New System.Drawing.Size(476, 29)
        Me.UiTextBox1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox1.TabIndex = 1
        Me.UiTextBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox1.Watermark = ""
        Me.UiTextBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiTextBox2.Location = New System.Drawing.Point(141, 87)
        Me.UiTextBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox2.MaxLength = 9
        Me.UiTextBox2.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox2.Name = "UiTextBox2"
        Me.UiTextBox2.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox2.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox2.ShowText = False
        Me.UiTextBox2.Size = New System.Drawing.Size(330, 29)
        Me.UiTextBox2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox2.TabIndex = 121
        Me.UiTextBox2.Text = "0"
        Me.UiTextBox2.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox2.Watermark = ""
        Me.UiTextBox2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine1
        '
        Me.UiLine1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.UiLine1.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiLine1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiLine1.LineDashStyle = Sunny.UI.UILineDashStyle.None
        Me.UiLine1.Location = New System.Drawing.Point(1, 359)
        Me.UiLine1.Margin = New System.Windows.Forms.Padding(0)
        Me.UiLine1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine1.Name = "UiLine1"
        Me.UiLine1.Size = New System.Drawing.Size(635, 11)
        Me.UiLine1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLine1.TabIndex = 126
        Me.UiLine1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel3
        '
        Me.UiLabel3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel3.Location = New System.Drawing.Point(19, 90)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel3.TabIndex = 110
        Me.UiLabel3.Text = "默认值"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox2
        '
        Me.UiComboBox2.DataSource = Nothing
        Me.UiComboBox2.FillColor = System.Drawing.Color.White
        Me.UiComboBox2.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox2.ItemHoverColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.UiComboBox2.ItemRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox2.ItemSelectBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox2.ItemSelectForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox2.Location = New System.Drawing.Point(141, 126)
        Me.UiComboBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox2.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox2.Name = "UiComboBox2"
        Me.UiComboBox2.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox2.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox2.Size = New System.Drawing.Size(330, 29)
        Me.UiComboBox2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiComboBox2.TabIndex = 111
        Me.UiComboBox2.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox2.Watermark = ""
        Me.UiComboBox2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiTextBox3.Enabled = False
        Me.UiTextBox3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox3.Location = New System.Drawing.Point(141, 87)
        Me.UiTextBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox3.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox3.Name = "UiTextBox3"
        Me.UiTextBox3.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox3.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox3.ShowText = False
        Me.UiTextBox3.Size = New System.Drawing.Size(241, 29)
        Me.UiTextBox3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox3.TabIndex = 1
        Me.UiTextBox3.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox3.Watermark = ""
        Me.UiTextBox3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel4
        '
        Me.UiLabel4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel4.Location = New System.Drawing.Point(19, 168)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel4.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel4.TabIndex = 110
        Me.UiLabel4.Text = "权限"
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiComboBox3.Location = New System.Drawing.Point(141, 165)
        Me.UiComboBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox3.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox3.Name = "UiComboBox3"
        Me.UiComboBox3.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox3.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox3.Size = New System.Drawing.Size(330, 29)
        Me.UiComboBox3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiComboBox3.TabIndex = 111
        Me.UiComboBox3.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox3.Watermark = ""
        Me.UiComboBox3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiSymbolButton1.Location = New System.Drawing.Point(486, 87)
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
        Me.UiSymbolButton1.TabIndex = 135
        Me.UiSymbolButton1.Text = "字串列表"
        Me.UiSymbolButton1.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine2
        '
        Me.UiLine2.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiLine2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine2.LineColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UiLine2.LineDashStyle = Sunny.UI.UILineDashStyle.None
        Me.UiLine2.Location = New System.Drawing.Point(15, 204)
        Me.UiLine2.Margin = New System.Windows.Forms.Padding(0)
        Me.UiLine2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine2.Name = "UiLine2"
        Me.UiLine2.Size = New System.Drawing.Size(607, 11)
        Me.UiLine2.Style = Sunny.UI.UIStyle.Custom
        Me.UiLine2.StyleCustomMode = True
        Me.UiLine2.TabIndex = 136
        Me.UiLine2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiIntegerUpDown4
        '
        Me.UiIntegerUpDown4.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown4.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiIntegerUpDown4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiIntegerUpDown4.HasMaximum = True
        Me.UiIntegerUpDown4.HasMinimum = True
        Me.UiIntegerUpDown4.Location = New System.Drawing.Point(141, 228)
        Me.UiIntegerUpDown4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiIntegerUpDown4.Maximum = 99999999
        Me.UiIntegerUpDown4.MaximumEnabled = True
        Me.UiIntegerUpDown4.Minimum = -1
        Me.UiIntegerUpDown4.MinimumEnabled = True
        Me.UiIntegerUpDown4.MinimumSize = New System.Drawing.Size(100, 0)
        Me.UiIntegerUpDown4.Name = "UiIntegerUpDown4"
        Me.UiIntegerUpDown4.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiIntegerUpDown4.ShowText = False
        Me.UiIntegerUpDown4.Size = New System.Drawing.Size(330, 29)
        Me.UiIntegerUpDown4.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiIntegerUpDown4.TabIndex = 142
        Me.UiIntegerUpDown4.Text = "UiIntegerUpDown1"
        Me.UiIntegerUpDown4.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiIntegerUpDown4.Value = -1
        Me.UiIntegerUpDown4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiTextBox6.Location = New System.Drawing.Point(431, 318)
        Me.UiTextBox6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox6.MaxLength = 9
        Me.UiTextBox6.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox6.Name = "UiTextBox6"
        Me.UiTextBox6.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox6.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox6.ShowText = False
        Me.UiTextBox6.Size = New System.Drawing.Size(160, 29)
        Me.UiTextBox6.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox6.TabIndex = 143
        Me.UiTextBox6.Text = "0"
        Me.UiTextBox6.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox6.Watermark = ""
        Me.UiTextBox6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiTextBox4.DoubleValue = 1.0R
        Me.UiTextBox4.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox4.IntValue = 1
        Me.UiTextBox4.Location = New System.Drawing.Point(139, 318)
        Me.UiTextBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox4.MaxLength = 9
        Me.UiTextBox4.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox4.Name = "UiTextBox4"
        Me.UiTextBox4.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox4.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox4.ShowText = False
        Me.UiTextBox4.Size = New System.Drawing.Size(160, 29)
        Me.UiTextBox4.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox4.TabIndex = 144
        Me.UiTextBox4.Text = "1"
        Me.UiTextBox4.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox4.Watermark = ""
        Me.UiTextBox4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel15
        '
        Me.UiLabel15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel15.Location = New System.Drawing.Point(311, 321)
        Me.UiLabel15.Name = "UiLabel15"
        Me.UiLabel15.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel15.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel15.TabIndex = 139
        Me.UiLabel15.Text = "输出偏移量"
        Me.UiLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel15.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel14
        '
        Me.UiLabel14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel14.Location = New System.Drawing.Point(19, 321)
        Me.UiLabel14.Name = "UiLabel14"
        Me.UiLabel14.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel14.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel14.TabIndex = 140
        Me.UiLabel14.Text = "输出倍率"
        Me.UiLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel14.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel11
        '
        Me.UiLabel11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel11.Location = New System.Drawing.Point(19, 231)
        Me.UiLabel11.Name = "UiLabel11"
        Me.UiLabel11.Size = New System.Drawing.Size(120, 23)
        Me.UiLabel11.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel11.TabIndex = 141
        Me.UiLabel11.Text = "输出地址"
        Me.UiLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel11.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox1
        '
        Me.UiComboBox1.DataSource = Nothing
        Me.UiComboBox1.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox1.Enabled = False
        Me.UiComboBox1.FillColor = System.Drawing.Color.White
        Me.UiComboBox1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox1.ItemHoverColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.UiComboBox1.ItemRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox1.ItemSelectBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox1.ItemSelectForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiComboBox1.Location = New System.Drawing.Point(141, 273)
        Me.UiComboBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox1.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox1.Name = "UiComboBox1"
        Me.UiComboBox1.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox1.Size = New System.Drawing.Size(330, 29)
        Me.UiComboBox1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiComboBox1.TabIndex = 138
        Me.UiComboBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox1.Watermark = ""
        Me.UiComboBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel1
        '
        Me.UiLabel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel1.Location = New System.Drawing.Point(19, 276)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel1.TabIndex = 137
        Me.UiLabel1.Text = "输出类型"
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Frm_AddConfigItem
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(637, 420)
        Me.ControlBoxFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Controls.Add(Me.UiIntegerUpDown4)
        Me.Controls.Add(Me.UiTextBox6)
        Me.Controls.Add(Me.UiTextBox4)
        Me.Controls.Add(Me.UiLabel15)
        Me.Controls.Add(Me.UiLabel14)
        Me.Controls.Add(Me.UiLabel11)
        Me.Controls.Add(Me.UiComboBox1)
        Me.Controls.Add(Me.UiLabel1)
        Me.Controls.Add(Me.UiLine2)
        Me.Controls.Add(Me.UiSymbolButton1)
        Me.Controls.Add(Me.UiLabel7)
        Me.Controls.Add(Me.UiTextBox2)
        Me.Controls.Add(Me.UiTextBox3)
        Me.Controls.Add(Me.UiTextBox1)
        Me.Controls.Add(Me.UiSymbolButton4)
        Me.Controls.Add(Me.UiSymbolButton3)
        Me.Controls.Add(Me.UiComboBox2)
        Me.Controls.Add(Me.UiLabel3)
        Me.Controls.Add(Me.UiComboBox3)
        Me.Controls.Add(Me.UiLabel4)
        Me.Controls.Add(Me.UiLabel2)
        Me.Controls.Add(Me.UiLine1)
        Me.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_AddConfigItem"
        Me.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.ShowInTaskbar = False
        Me.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.StyleCustomMode = True
        Me.Text = "增加设置量"
        Me.TextAlignment = System.Drawing.StringAlignment.Center
        Me.TitleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.TitleFont = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ZoomScaleRect = New System.Drawing.Rectangle(15, 15, 800, 450)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Private WithEvents UiSymbolButton4 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Friend WithEvents UiLabel7 As Sunny.UI.UILabel
    Friend WithEvents UiTextBox1 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox2 As Sunny.UI.UITextBox
    Friend WithEvents UiLine1 As Sunny.UI.UILine
    Friend WithEvents UiLabel3 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox2 As Sunny.UI.UIComboBox
    Friend WithEvents UiTextBox3 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel4 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox3 As Sunny.UI.UIComboBox
    Private WithEvents UiSymbolButton1 As Sunny.UI.UISymbolButton
    Friend WithEvents UiLine2 As Sunny.UI.UILine
    Friend WithEvents UiIntegerUpDown4 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiTextBox6 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox4 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel15 As Sunny.UI.UILabel
    Friend WithEvents UiLabel14 As Sunny.UI.UILabel
    Friend WithEvents UiLabel11 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox1 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
End Class
