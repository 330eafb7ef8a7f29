<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.UiStyleManager1 = New Sunny.UI.UIStyleManager(Me.components)
        Me.UiContextMenuStrip1 = New Sunny.UI.UIContextMenuStrip()
        Me.uiPanel2 = New Sunny.UI.UIPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UiSymbolButton8 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton6 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton5 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton4 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton7 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton3 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton2 = New Sunny.UI.UISymbolButton()
        Me.uiSymbolButton1 = New Sunny.UI.UISymbolButton()
        Me.UiPanel1 = New Sunny.UI.UIPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.UiTabControl1 = New Sunny.UI.UITabControl()
        Me.Aside = New Sunny.UI.UINavMenu()
        Me.UiSplitContainer1 = New Sunny.UI.UISplitContainer()
        Me.UiPanel3 = New Sunny.UI.UIPanel()
        Me.lblTitle = New Sunny.UI.UILabel()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.uiPanel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiSplitContainer1.Panel1.SuspendLayout()
        Me.UiSplitContainer1.Panel2.SuspendLayout()
        Me.UiSplitContainer1.SuspendLayout()
        Me.UiPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiStyleManager1
        '
        '
        'UiContextMenuStrip1
        '
        Me.UiContextMenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiContextMenuStrip1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiContextMenuStrip1.Name = "UiContextMenuStrip1"
        Me.UiContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        Me.UiContextMenuStrip1.Style = Sunny.UI.UIStyle.Custom
        Me.UiContextMenuStrip1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'uiPanel2
        '
        Me.uiPanel2.Controls.Add(Me.Label3)
        Me.uiPanel2.Controls.Add(Me.Label2)
        Me.uiPanel2.Controls.Add(Me.Label1)
        Me.uiPanel2.Controls.Add(Me.UiSymbolButton8)
        Me.uiPanel2.Controls.Add(Me.UiSymbolButton6)
        Me.uiPanel2.Controls.Add(Me.UiSymbolButton5)
        Me.uiPanel2.Controls.Add(Me.UiSymbolButton4)
        Me.uiPanel2.Controls.Add(Me.UiSymbolButton7)
        Me.uiPanel2.Controls.Add(Me.UiSymbolButton3)
        Me.uiPanel2.Controls.Add(Me.UiSymbolButton2)
        Me.uiPanel2.Controls.Add(Me.uiSymbolButton1)
        Me.uiPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.uiPanel2.FillColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.uiPanel2.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.uiPanel2.FillColorGradient = True
        Me.uiPanel2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.uiPanel2.ForeColor = System.Drawing.Color.Silver
        Me.uiPanel2.Location = New System.Drawing.Point(2, 36)
        Me.uiPanel2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.uiPanel2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.uiPanel2.Name = "uiPanel2"
        Me.uiPanel2.Radius = 2
        Me.uiPanel2.RadiusSides = Sunny.UI.UICornerRadiusSides.None
        Me.uiPanel2.RectColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.uiPanel2.Size = New System.Drawing.Size(1203, 60)
        Me.uiPanel2.Style = Sunny.UI.UIStyle.Custom
        Me.uiPanel2.StyleCustomMode = True
        Me.uiPanel2.TabIndex = 23
        Me.uiPanel2.Text = Nothing
        Me.uiPanel2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.uiPanel2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(583, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(1, 28)
        Me.Label3.TabIndex = 116
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(487, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1, 28)
        Me.Label2.TabIndex = 116
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(162, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1, 28)
        Me.Label1.TabIndex = 115
        '
        'UiSymbolButton8
        '
        Me.UiSymbolButton8.BackColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton8.FillColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton8.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.UiSymbolButton8.ForeHoverColor = System.Drawing.Color.LightGreen
        Me.UiSymbolButton8.Location = New System.Drawing.Point(601, 7)
        Me.UiSymbolButton8.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton8.Name = "UiSymbolButton8"
        Me.UiSymbolButton8.Radius = 0
        Me.UiSymbolButton8.RadiusSides = Sunny.UI.UICornerRadiusSides.None
        Me.UiSymbolButton8.RectColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton8.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiSymbolButton8.Size = New System.Drawing.Size(63, 48)
        Me.UiSymbolButton8.Style = Sunny.UI.UIStyle.Custom
        Me.UiSymbolButton8.StyleCustomMode = True
        Me.UiSymbolButton8.Symbol = 61579
        Me.UiSymbolButton8.SymbolHoverColor = System.Drawing.Color.LightGreen
        Me.UiSymbolButton8.SymbolOffset = New System.Drawing.Point(0, -7)
        Me.UiSymbolButton8.SymbolSize = 30
        Me.UiSymbolButton8.TabIndex = 114
        Me.UiSymbolButton8.Text = "退出"
        Me.UiSymbolButton8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiSymbolButton8.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton8.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton6
        '
        Me.UiSymbolButton6.BackColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton6.FillColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton6.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.UiSymbolButton6.ForeHoverColor = System.Drawing.Color.LightGreen
        Me.UiSymbolButton6.Location = New System.Drawing.Point(504, 7)
        Me.UiSymbolButton6.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton6.Name = "UiSymbolButton6"
        Me.UiSymbolButton6.Radius = 0
        Me.UiSymbolButton6.RadiusSides = Sunny.UI.UICornerRadiusSides.None
        Me.UiSymbolButton6.RectColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton6.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiSymbolButton6.Size = New System.Drawing.Size(63, 48)
        Me.UiSymbolButton6.Style = Sunny.UI.UIStyle.Custom
        Me.UiSymbolButton6.StyleCustomMode = True
        Me.UiSymbolButton6.Symbol = 261829
        Me.UiSymbolButton6.SymbolHoverColor = System.Drawing.Color.LightGreen
        Me.UiSymbolButton6.SymbolOffset = New System.Drawing.Point(0, -7)
        Me.UiSymbolButton6.SymbolSize = 30
        Me.UiSymbolButton6.TabIndex = 114
        Me.UiSymbolButton6.Text = "设置"
        Me.UiSymbolButton6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiSymbolButton6.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton5
        '
        Me.UiSymbolButton5.BackColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton5.FillColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton5.ForeHoverColor = System.Drawing.Color.LightGreen
        Me.UiSymbolButton5.Location = New System.Drawing.Point(399, 7)
        Me.UiSymbolButton5.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton5.Name = "UiSymbolButton5"
        Me.UiSymbolButton5.Radius = 0
        Me.UiSymbolButton5.RadiusSides = Sunny.UI.UICornerRadiusSides.None
        Me.UiSymbolButton5.RectColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton5.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiSymbolButton5.Size = New System.Drawing.Size(79, 48)
        Me.UiSymbolButton5.Style = Sunny.UI.UIStyle.Custom
        Me.UiSymbolButton5.StyleCustomMode = True
        Me.UiSymbolButton5.Symbol = 262029
        Me.UiSymbolButton5.SymbolHoverColor = System.Drawing.Color.LightGreen
        Me.UiSymbolButton5.SymbolOffset = New System.Drawing.Point(0, -7)
        Me.UiSymbolButton5.SymbolSize = 30
        Me.UiSymbolButton5.TabIndex = 114
        Me.UiSymbolButton5.Text = "配置另存为"
        Me.UiSymbolButton5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiSymbolButton5.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton4
        '
        Me.UiSymbolButton4.BackColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton4.FillColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton4.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.UiSymbolButton4.ForeHoverColor = System.Drawing.Color.LightGreen
        Me.UiSymbolButton4.Location = New System.Drawing.Point(329, 7)
        Me.UiSymbolButton4.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton4.Name = "UiSymbolButton4"
        Me.UiSymbolButton4.Radius = 0
        Me.UiSymbolButton4.RadiusSides = Sunny.UI.UICornerRadiusSides.None
        Me.UiSymbolButton4.RectColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton4.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiSymbolButton4.Size = New System.Drawing.Size(63, 48)
        Me.UiSymbolButton4.Style = Sunny.UI.UIStyle.Custom
        Me.UiSymbolButton4.StyleCustomMode = True
        Me.UiSymbolButton4.Symbol = 261639
        Me.UiSymbolButton4.SymbolHoverColor = System.Drawing.Color.LightGreen
        Me.UiSymbolButton4.SymbolOffset = New System.Drawing.Point(0, -7)
        Me.UiSymbolButton4.SymbolSize = 30
        Me.UiSymbolButton4.TabIndex = 114
        Me.UiSymbolButton4.Text = "保存配置"
        Me.UiSymbolButton4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiSymbolButton4.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton7
        '
        Me.UiSymbolButton7.BackColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton7.FillColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton7.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.UiSymbolButton7.ForeHoverColor = System.Drawing.Color.LightGreen
        Me.UiSymbolButton7.Location = New System.Drawing.Point(177, 7)
        Me.UiSymbolButton7.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton7.Name = "UiSymbolButton7"
        Me.UiSymbolButton7.Radius = 0
        Me.UiSymbolButton7.RadiusSides = Sunny.UI.UICornerRadiusSides.None
        Me.UiSymbolButton7.RectColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton7.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiSymbolButton7.Size = New System.Drawing.Size(63, 48)
        Me.UiSymbolButton7.Style = Sunny.UI.UIStyle.Custom
        Me.UiSymbolButton7.StyleCustomMode = True
        Me.UiSymbolButton7.Symbol = 261787
        Me.UiSymbolButton7.SymbolHoverColor = System.Drawing.Color.LightGreen
        Me.UiSymbolButton7.SymbolOffset = New System.Drawing.Point(0, -7)
        Me.UiSymbolButton7.SymbolSize = 26
        Me.UiSymbolButton7.TabIndex = 114
        Me.UiSymbolButton7.Text = "新建配置"
        Me.UiSymbolButton7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiSymbolButton7.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton7.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton3
        '
        Me.UiSymbolButton3.BackColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton3.FillColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.UiSymbolButton3.ForeHoverColor = System.Drawing.Color.LightGreen
        Me.UiSymbolButton3.Location = New System.Drawing.Point(253, 7)
        Me.UiSymbolButton3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton3.Name = "UiSymbolButton3"
        Me.UiSymbolButton3.Radius = 0
        Me.UiSymbolButton3.RadiusSides = Sunny.UI.UICornerRadiusSides.None
        Me.UiSymbolButton3.RectColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton3.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiSymbolButton3.Size = New System.Drawing.Size(63, 48)
        Me.UiSymbolButton3.Style = Sunny.UI.UIStyle.Custom
        Me.UiSymbolButton3.StyleCustomMode = True
        Me.UiSymbolButton3.Symbol = 261564
        Me.UiSymbolButton3.SymbolHoverColor = System.Drawing.Color.LightGreen
        Me.UiSymbolButton3.SymbolOffset = New System.Drawing.Point(0, -7)
        Me.UiSymbolButton3.SymbolSize = 30
        Me.UiSymbolButton3.TabIndex = 114
        Me.UiSymbolButton3.Text = "打开配置"
        Me.UiSymbolButton3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiSymbolButton3.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton2
        '
        Me.UiSymbolButton2.BackColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton2.FillColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.UiSymbolButton2.ForeHoverColor = System.Drawing.Color.LightGreen
        Me.UiSymbolButton2.Location = New System.Drawing.Point(91, 7)
        Me.UiSymbolButton2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton2.Name = "UiSymbolButton2"
        Me.UiSymbolButton2.Radius = 0
        Me.UiSymbolButton2.RadiusSides = Sunny.UI.UICornerRadiusSides.None
        Me.UiSymbolButton2.RectColor = System.Drawing.Color.Transparent
        Me.UiSymbolButton2.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiSymbolButton2.Size = New System.Drawing.Size(63, 48)
        Me.UiSymbolButton2.Style = Sunny.UI.UIStyle.Custom
        Me.UiSymbolButton2.StyleCustomMode = True
        Me.UiSymbolButton2.Symbol = 262296
        Me.UiSymbolButton2.SymbolHoverColor = System.Drawing.Color.LightGreen
        Me.UiSymbolButton2.SymbolOffset = New System.Drawing.Point(0, -7)
        Me.UiSymbolButton2.SymbolSize = 30
        Me.UiSymbolButton2.TabIndex = 114
        Me.UiSymbolButton2.Text = "写配置"
        Me.UiSymbolButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiSymbolButton2.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'uiSymbolButton1
        '
        Me.uiSymbolButton1.BackColor = System.Drawing.Color.Transparent
        Me.uiSymbolButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uiSymbolButton1.FillColor = System.Drawing.Color.Transparent
        Me.uiSymbolButton1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.uiSymbolButton1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.uiSymbolButton1.ForeHoverColor = System.Drawing.Color.LightGreen
        Me.uiSymbolButton1.Location = New System.Drawing.Point(15, 7)
        Me.uiSymbolButton1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.uiSymbolButton1.Name = "uiSymbolButton1"
        Me.uiSymbolButton1.Radius = 0
        Me.uiSymbolButton1.RadiusSides = Sunny.UI.UICornerRadiusSides.None
        Me.uiSymbolButton1.RectColor = System.Drawing.Color.Transparent
        Me.uiSymbolButton1.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.uiSymbolButton1.Size = New System.Drawing.Size(63, 48)
        Me.uiSymbolButton1.Style = Sunny.UI.UIStyle.Custom
        Me.uiSymbolButton1.StyleCustomMode = True
        Me.uiSymbolButton1.Symbol = 262299
        Me.uiSymbolButton1.SymbolHoverColor = System.Drawing.Color.LightGreen
        Me.uiSymbolButton1.SymbolOffset = New System.Drawing.Point(0, -7)
        Me.uiSymbolButton1.SymbolSize = 30
        Me.uiSymbolButton1.TabIndex = 114
        Me.uiSymbolButton1.Text = "读配置"
        Me.uiSymbolButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.uiSymbolButton1.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.uiSymbolButton1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiPanel1
        '
        Me.UiPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiPanel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.UiPanel1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.UiPanel1.FillColorGradient = True
        Me.UiPanel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel1.ForeColor = System.Drawing.Color.Silver
        Me.UiPanel1.Location = New System.Drawing.Point(2, 737)
        Me.UiPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel1.Name = "UiPanel1"
        Me.UiPanel1.RadiusSides = Sunny.UI.UICornerRadiusSides.None
        Me.UiPanel1.RectColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.UiPanel1.Size = New System.Drawing.Size(1203, 29)
        Me.UiPanel1.Style = Sunny.UI.UIStyle.Custom
        Me.UiPanel1.StyleCustomMode = True
        Me.UiPanel1.TabIndex = 26
        Me.UiPanel1.Text = Nothing
        Me.UiPanel1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.disconnect
        Me.PictureBox1.Location = New System.Drawing.Point(41, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'UiTabControl1
        '
        Me.UiTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.UiTabControl1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTabControl1.Frame = Me
        Me.UiTabControl1.ItemSize = New System.Drawing.Size(0, 1)
        Me.UiTabControl1.Location = New System.Drawing.Point(0, 39)
        Me.UiTabControl1.MainPage = ""
        Me.UiTabControl1.Name = "UiTabControl1"
        Me.UiTabControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UiTabControl1.SelectedIndex = 0
        Me.UiTabControl1.Size = New System.Drawing.Size(989, 602)
        Me.UiTabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.UiTabControl1.Style = Sunny.UI.UIStyle.Custom
        Me.UiTabControl1.TabIndex = 28
        Me.UiTabControl1.TabVisible = False
        Me.UiTabControl1.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTabControl1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Aside
        '
        Me.Aside.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Aside.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Aside.DrawMode = System.Windows.Forms.TreeViewDrawMode.OwnerDrawAll
        Me.Aside.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Aside.ForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Aside.FullRowSelect = True
        Me.Aside.ItemHeight = 45
        Me.Aside.Location = New System.Drawing.Point(0, 0)
        Me.Aside.MenuStyle = Sunny.UI.UIMenuStyle.Custom
        Me.Aside.Name = "Aside"
        Me.Aside.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Aside.ScrollBarHoverColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Aside.ScrollBarPressColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Aside.ShowLines = False
        Me.Aside.Size = New System.Drawing.Size(203, 641)
        Me.Aside.Style = Sunny.UI.UIStyle.Custom
        Me.Aside.StyleCustomMode = True
        Me.Aside.TabIndex = 0
        Me.Aside.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Aside.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSplitContainer1
        '
        Me.UiSplitContainer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.UiSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiSplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.UiSplitContainer1.Location = New System.Drawing.Point(2, 96)
        Me.UiSplitContainer1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.UiSplitContainer1.Name = "UiSplitContainer1"
        '
        'UiSplitContainer1.Panel1
        '
        Me.UiSplitContainer1.Panel1.Controls.Add(Me.Aside)
        Me.UiSplitContainer1.Panel1MinSize = 150
        '
        'UiSplitContainer1.Panel2
        '
        Me.UiSplitContainer1.Panel2.Controls.Add(Me.UiTabControl1)
        Me.UiSplitContainer1.Panel2.Controls.Add(Me.UiPanel3)
        Me.UiSplitContainer1.Panel2MinSize = 800
        Me.UiSplitContainer1.Size = New System.Drawing.Size(1203, 641)
        Me.UiSplitContainer1.SplitterDistance = 203
        Me.UiSplitContainer1.SplitterWidth = 11
        Me.UiSplitContainer1.Style = Sunny.UI.UIStyle.Custom
        Me.UiSplitContainer1.TabIndex = 27
        Me.UiSplitContainer1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiPanel3
        '
        Me.UiPanel3.Controls.Add(Me.PictureBox1)
        Me.UiPanel3.Controls.Add(Me.lblTitle)
        Me.UiPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiPanel3.FillColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.UiPanel3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.UiPanel3.FillColorGradient = True
        Me.UiPanel3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel3.ForeColor = System.Drawing.Color.White
        Me.UiPanel3.Location = New System.Drawing.Point(0, 0)
        Me.UiPanel3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel3.Name = "UiPanel3"
        Me.UiPanel3.RadiusSides = Sunny.UI.UICornerRadiusSides.None
        Me.UiPanel3.RectColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.UiPanel3.Size = New System.Drawing.Size(989, 39)
        Me.UiPanel3.Style = Sunny.UI.UIStyle.Custom
        Me.UiPanel3.StyleCustomMode = True
        Me.UiPanel3.TabIndex = 27
        Me.UiPanel3.Text = Nothing
        Me.UiPanel3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(989, 39)
        Me.lblTitle.Style = Sunny.UI.UIStyle.Custom
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTitle.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Timer2
        '
        Me.Timer2.Interval = 10000
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 50
        '
        'FrmMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1207, 768)
        Me.Controls.Add(Me.UiSplitContainer1)
        Me.Controls.Add(Me.UiPanel1)
        Me.Controls.Add(Me.uiPanel2)
        Me.ExtendBox = True
        Me.ExtendMenu = Me.UiContextMenuStrip1
        Me.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainTabControl = Me.UiTabControl1
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "FrmMain"
        Me.Padding = New System.Windows.Forms.Padding(2, 36, 2, 2)
        Me.ShowDragStretch = True
        Me.ShowRadius = False
        Me.ShowTitleIcon = True
        Me.Style = Sunny.UI.UIStyle.Custom
        Me.Text = "E450 V1.0.0.0"
        Me.TitleFont = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ZoomScaleRect = New System.Drawing.Rectangle(15, 15, 981, 605)
        Me.uiPanel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiSplitContainer1.Panel1.ResumeLayout(False)
        Me.UiSplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.UiSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiSplitContainer1.ResumeLayout(False)
        Me.UiPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UiStyleManager1 As Sunny.UI.UIStyleManager
    Friend WithEvents UiContextMenuStrip1 As Sunny.UI.UIContextMenuStrip
    Private WithEvents uiPanel2 As Sunny.UI.UIPanel
    Private WithEvents UiPanel1 As Sunny.UI.UIPanel
    Private WithEvents uiSymbolButton1 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton6 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton5 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton4 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton7 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton2 As Sunny.UI.UISymbolButton

    Friend WithEvents UiTabControl1 As Sunny.UI.UITabControl
    Friend WithEvents UiSplitContainer1 As Sunny.UI.UISplitContainer
    Friend WithEvents Aside As Sunny.UI.UINavMenu
    Private WithEvents UiPanel3 As Sunny.UI.UIPanel
    Friend WithEvents lblTitle As Sunny.UI.UILabel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Private WithEvents UiSymbolButton8 As Sunny.UI.UISymbolButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Timer3 As Timer
End Class
