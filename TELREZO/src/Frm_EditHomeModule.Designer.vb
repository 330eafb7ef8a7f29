<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_EditHomeModule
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
        Me.UiLabel9 = New Sunny.UI.UILabel()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.UiLabel6 = New Sunny.UI.UILabel()
        Me.UiGroupBox1 = New Sunny.UI.UIGroupBox()
        Me.UiTextBox18 = New Sunny.UI.UITextBox()
        Me.UiTextBox16 = New Sunny.UI.UITextBox()
        Me.UiTextBox14 = New Sunny.UI.UITextBox()
        Me.UiTextBox6 = New Sunny.UI.UITextBox()
        Me.UiTextBox4 = New Sunny.UI.UITextBox()
        Me.UiTextBox17 = New Sunny.UI.UITextBox()
        Me.UiTextBox2 = New Sunny.UI.UITextBox()
        Me.UiTextBox15 = New Sunny.UI.UITextBox()
        Me.UiTextBox12 = New Sunny.UI.UITextBox()
        Me.UiTextBox13 = New Sunny.UI.UITextBox()
        Me.UiTextBox10 = New Sunny.UI.UITextBox()
        Me.UiTextBox5 = New Sunny.UI.UITextBox()
        Me.UiLabel10 = New Sunny.UI.UILabel()
        Me.UiTextBox9 = New Sunny.UI.UITextBox()
        Me.UiLabel8 = New Sunny.UI.UILabel()
        Me.UiTextBox3 = New Sunny.UI.UITextBox()
        Me.UiLabel7 = New Sunny.UI.UILabel()
        Me.UiSymbolButton7 = New Sunny.UI.UISymbolButton()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.UiSymbolButton12 = New Sunny.UI.UISymbolButton()
        Me.UiTextBox1 = New Sunny.UI.UITextBox()
        Me.UiSymbolButton11 = New Sunny.UI.UISymbolButton()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiSymbolButton10 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton9 = New Sunny.UI.UISymbolButton()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiSymbolButton5 = New Sunny.UI.UISymbolButton()
        Me.UiTextBox11 = New Sunny.UI.UITextBox()
        Me.UiSymbolButton1 = New Sunny.UI.UISymbolButton()
        Me.UiLabel11 = New Sunny.UI.UILabel()
        Me.UiSymbolButton8 = New Sunny.UI.UISymbolButton()
        Me.txtVarbName = New Sunny.UI.UITextBox()
        Me.txtVarbID = New Sunny.UI.UITextBox()
        Me.UiSymbolButton2 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton6 = New Sunny.UI.UISymbolButton()
        Me.UiTextBox7 = New Sunny.UI.UITextBox()
        Me.UiTextBox8 = New Sunny.UI.UITextBox()
        Me.UiLabel14 = New Sunny.UI.UILabel()
        Me.UiComboBox1 = New Sunny.UI.UIComboBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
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
        Me.UiSymbolButton4.Location = New System.Drawing.Point(284, 590)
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
        Me.UiSymbolButton3.Location = New System.Drawing.Point(175, 590)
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
        'UiLabel9
        '
        Me.UiLabel9.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel9.Location = New System.Drawing.Point(15, 66)
        Me.UiLabel9.Name = "UiLabel9"
        Me.UiLabel9.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel9.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel9.TabIndex = 120
        Me.UiLabel9.Text = "图标"
        Me.UiLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel9.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel2
        '
        Me.UiLabel2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel2.Location = New System.Drawing.Point(15, 125)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(142, 23)
        Me.UiLabel2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel2.TabIndex = 122
        Me.UiLabel2.Text = "模块状态"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.ic_pv
        Me.PictureBox1.Location = New System.Drawing.Point(234, 42)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(87, 70)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 118
        Me.PictureBox1.TabStop = False
        '
        'UiLabel4
        '
        Me.UiLabel4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel4.Location = New System.Drawing.Point(8, 32)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(142, 23)
        Me.UiLabel4.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel4.TabIndex = 122
        Me.UiLabel4.Text = "计算量1"
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel6
        '
        Me.UiLabel6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel6.Location = New System.Drawing.Point(15, 164)
        Me.UiLabel6.Name = "UiLabel6"
        Me.UiLabel6.Size = New System.Drawing.Size(142, 23)
        Me.UiLabel6.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel6.TabIndex = 122
        Me.UiLabel6.Text = "电量状态"
        Me.UiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.UiTextBox18)
        Me.UiGroupBox1.Controls.Add(Me.UiTextBox16)
        Me.UiGroupBox1.Controls.Add(Me.UiTextBox14)
        Me.UiGroupBox1.Controls.Add(Me.UiTextBox6)
        Me.UiGroupBox1.Controls.Add(Me.UiTextBox4)
        Me.UiGroupBox1.Controls.Add(Me.UiTextBox17)
        Me.UiGroupBox1.Controls.Add(Me.UiTextBox2)
        Me.UiGroupBox1.Controls.Add(Me.UiTextBox15)
        Me.UiGroupBox1.Controls.Add(Me.UiTextBox12)
        Me.UiGroupBox1.Controls.Add(Me.UiTextBox13)
        Me.UiGroupBox1.Controls.Add(Me.UiTextBox10)
        Me.UiGroupBox1.Controls.Add(Me.UiTextBox5)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel10)
        Me.UiGroupBox1.Controls.Add(Me.UiTextBox9)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel8)
        Me.UiGroupBox1.Controls.Add(Me.UiTextBox3)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel7)
        Me.UiGroupBox1.Controls.Add(Me.UiSymbolButton7)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel5)
        Me.UiGroupBox1.Controls.Add(Me.UiSymbolButton12)
        Me.UiGroupBox1.Controls.Add(Me.UiTextBox1)
        Me.UiGroupBox1.Controls.Add(Me.UiSymbolButton11)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel3)
        Me.UiGroupBox1.Controls.Add(Me.UiSymbolButton10)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel4)
        Me.UiGroupBox1.Controls.Add(Me.UiSymbolButton9)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel1)
        Me.UiGroupBox1.Controls.Add(Me.UiSymbolButton5)
        Me.UiGroupBox1.Controls.Add(Me.UiTextBox11)
        Me.UiGroupBox1.Controls.Add(Me.UiSymbolButton1)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel11)
        Me.UiGroupBox1.Controls.Add(Me.UiSymbolButton8)
        Me.UiGroupBox1.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiGroupBox1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiGroupBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiGroupBox1.Location = New System.Drawing.Point(7, 241)
        Me.UiGroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiGroupBox1.Size = New System.Drawing.Size(540, 341)
        Me.UiGroupBox1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiGroupBox1.TabIndex = 124
        Me.UiGroupBox1.Text = "模块重点数据"
        Me.UiGroupBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiGroupBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox18
        '
        Me.UiTextBox18.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox18.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox18.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox18.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox18.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox18.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox18.Enabled = False
        Me.UiTextBox18.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox18.Location = New System.Drawing.Point(197, 302)
        Me.UiTextBox18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox18.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox18.Name = "UiTextBox18"
        Me.UiTextBox18.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.RightTop Or Sunny.UI.UICornerRadiusSides.RightBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox18.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox18.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox18.ShowText = False
        Me.UiTextBox18.Size = New System.Drawing.Size(294, 29)
        Me.UiTextBox18.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox18.TabIndex = 125
        Me.UiTextBox18.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox18.Watermark = ""
        Me.UiTextBox18.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox16
        '
        Me.UiTextBox16.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox16.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox16.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox16.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox16.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox16.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox16.Enabled = False
        Me.UiTextBox16.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox16.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox16.Location = New System.Drawing.Point(197, 263)
        Me.UiTextBox16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox16.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox16.Name = "UiTextBox16"
        Me.UiTextBox16.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.RightTop Or Sunny.UI.UICornerRadiusSides.RightBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox16.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox16.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox16.ShowText = False
        Me.UiTextBox16.Size = New System.Drawing.Size(294, 29)
        Me.UiTextBox16.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox16.TabIndex = 125
        Me.UiTextBox16.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox16.Watermark = ""
        Me.UiTextBox16.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox14
        '
        Me.UiTextBox14.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox14.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox14.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox14.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox14.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox14.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox14.Enabled = False
        Me.UiTextBox14.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox14.Location = New System.Drawing.Point(197, 224)
        Me.UiTextBox14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox14.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox14.Name = "UiTextBox14"
        Me.UiTextBox14.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.RightTop Or Sunny.UI.UICornerRadiusSides.RightBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox14.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox14.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox14.ShowText = False
        Me.UiTextBox14.Size = New System.Drawing.Size(294, 29)
        Me.UiTextBox14.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox14.TabIndex = 125
        Me.UiTextBox14.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox14.Watermark = ""
        Me.UiTextBox14.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiTextBox6.Enabled = False
        Me.UiTextBox6.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox6.Location = New System.Drawing.Point(197, 185)
        Me.UiTextBox6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox6.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox6.Name = "UiTextBox6"
        Me.UiTextBox6.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.RightTop Or Sunny.UI.UICornerRadiusSides.RightBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox6.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox6.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox6.ShowText = False
        Me.UiTextBox6.Size = New System.Drawing.Size(294, 29)
        Me.UiTextBox6.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox6.TabIndex = 125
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
        Me.UiTextBox4.Enabled = False
        Me.UiTextBox4.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox4.Location = New System.Drawing.Point(197, 146)
        Me.UiTextBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox4.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox4.Name = "UiTextBox4"
        Me.UiTextBox4.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.RightTop Or Sunny.UI.UICornerRadiusSides.RightBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox4.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox4.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox4.ShowText = False
        Me.UiTextBox4.Size = New System.Drawing.Size(294, 29)
        Me.UiTextBox4.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox4.TabIndex = 125
        Me.UiTextBox4.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox4.Watermark = ""
        Me.UiTextBox4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox17
        '
        Me.UiTextBox17.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox17.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox17.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox17.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox17.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox17.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox17.Enabled = False
        Me.UiTextBox17.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox17.Location = New System.Drawing.Point(162, 302)
        Me.UiTextBox17.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox17.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox17.Name = "UiTextBox17"
        Me.UiTextBox17.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.LeftTop Or Sunny.UI.UICornerRadiusSides.LeftBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox17.ReadOnly = True
        Me.UiTextBox17.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox17.RectSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.UiTextBox17.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox17.ShowText = False
        Me.UiTextBox17.Size = New System.Drawing.Size(36, 29)
        Me.UiTextBox17.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox17.TabIndex = 126
        Me.UiTextBox17.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTextBox17.Watermark = ""
        Me.UiTextBox17.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiTextBox2.Enabled = False
        Me.UiTextBox2.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox2.Location = New System.Drawing.Point(197, 107)
        Me.UiTextBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox2.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox2.Name = "UiTextBox2"
        Me.UiTextBox2.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.RightTop Or Sunny.UI.UICornerRadiusSides.RightBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox2.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox2.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox2.ShowText = False
        Me.UiTextBox2.Size = New System.Drawing.Size(294, 29)
        Me.UiTextBox2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox2.TabIndex = 125
        Me.UiTextBox2.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox2.Watermark = ""
        Me.UiTextBox2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox15
        '
        Me.UiTextBox15.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox15.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox15.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox15.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox15.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox15.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox15.Enabled = False
        Me.UiTextBox15.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox15.Location = New System.Drawing.Point(162, 263)
        Me.UiTextBox15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox15.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox15.Name = "UiTextBox15"
        Me.UiTextBox15.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.LeftTop Or Sunny.UI.UICornerRadiusSides.LeftBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox15.ReadOnly = True
        Me.UiTextBox15.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox15.RectSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.UiTextBox15.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox15.ShowText = False
        Me.UiTextBox15.Size = New System.Drawing.Size(36, 29)
        Me.UiTextBox15.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox15.TabIndex = 126
        Me.UiTextBox15.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTextBox15.Watermark = ""
        Me.UiTextBox15.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox12
        '
        Me.UiTextBox12.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox12.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox12.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox12.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox12.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox12.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox12.Enabled = False
        Me.UiTextBox12.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox12.Location = New System.Drawing.Point(197, 68)
        Me.UiTextBox12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox12.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox12.Name = "UiTextBox12"
        Me.UiTextBox12.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.RightTop Or Sunny.UI.UICornerRadiusSides.RightBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox12.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox12.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox12.ShowText = False
        Me.UiTextBox12.Size = New System.Drawing.Size(294, 29)
        Me.UiTextBox12.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox12.TabIndex = 125
        Me.UiTextBox12.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox12.Watermark = ""
        Me.UiTextBox12.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox13
        '
        Me.UiTextBox13.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox13.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox13.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox13.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox13.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox13.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox13.Enabled = False
        Me.UiTextBox13.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox13.Location = New System.Drawing.Point(162, 224)
        Me.UiTextBox13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox13.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox13.Name = "UiTextBox13"
        Me.UiTextBox13.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.LeftTop Or Sunny.UI.UICornerRadiusSides.LeftBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox13.ReadOnly = True
        Me.UiTextBox13.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox13.RectSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.UiTextBox13.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox13.ShowText = False
        Me.UiTextBox13.Size = New System.Drawing.Size(36, 29)
        Me.UiTextBox13.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox13.TabIndex = 126
        Me.UiTextBox13.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTextBox13.Watermark = ""
        Me.UiTextBox13.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox10
        '
        Me.UiTextBox10.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox10.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox10.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox10.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox10.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox10.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox10.Enabled = False
        Me.UiTextBox10.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox10.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox10.Location = New System.Drawing.Point(197, 29)
        Me.UiTextBox10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox10.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox10.Name = "UiTextBox10"
        Me.UiTextBox10.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.RightTop Or Sunny.UI.UICornerRadiusSides.RightBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox10.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox10.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox10.ShowText = False
        Me.UiTextBox10.Size = New System.Drawing.Size(294, 29)
        Me.UiTextBox10.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox10.TabIndex = 125
        Me.UiTextBox10.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox10.Watermark = ""
        Me.UiTextBox10.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiTextBox5.Enabled = False
        Me.UiTextBox5.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox5.Location = New System.Drawing.Point(162, 185)
        Me.UiTextBox5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox5.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox5.Name = "UiTextBox5"
        Me.UiTextBox5.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.LeftTop Or Sunny.UI.UICornerRadiusSides.LeftBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox5.ReadOnly = True
        Me.UiTextBox5.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox5.RectSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.UiTextBox5.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox5.ShowText = False
        Me.UiTextBox5.Size = New System.Drawing.Size(36, 29)
        Me.UiTextBox5.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox5.TabIndex = 126
        Me.UiTextBox5.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTextBox5.Watermark = ""
        Me.UiTextBox5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel10
        '
        Me.UiLabel10.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel10.Location = New System.Drawing.Point(8, 305)
        Me.UiLabel10.Name = "UiLabel10"
        Me.UiLabel10.Size = New System.Drawing.Size(142, 23)
        Me.UiLabel10.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel10.TabIndex = 122
        Me.UiLabel10.Text = "计算量8"
        Me.UiLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel10.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiTextBox9.Enabled = False
        Me.UiTextBox9.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox9.Location = New System.Drawing.Point(162, 29)
        Me.UiTextBox9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox9.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox9.Name = "UiTextBox9"
        Me.UiTextBox9.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.LeftTop Or Sunny.UI.UICornerRadiusSides.LeftBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox9.ReadOnly = True
        Me.UiTextBox9.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox9.RectSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.UiTextBox9.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox9.ShowText = False
        Me.UiTextBox9.Size = New System.Drawing.Size(36, 29)
        Me.UiTextBox9.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox9.TabIndex = 126
        Me.UiTextBox9.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTextBox9.Watermark = ""
        Me.UiTextBox9.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel8
        '
        Me.UiLabel8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel8.Location = New System.Drawing.Point(8, 266)
        Me.UiLabel8.Name = "UiLabel8"
        Me.UiLabel8.Size = New System.Drawing.Size(142, 23)
        Me.UiLabel8.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel8.TabIndex = 122
        Me.UiLabel8.Text = "计算量7"
        Me.UiLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel8.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiTextBox3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox3.Location = New System.Drawing.Point(162, 146)
        Me.UiTextBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox3.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox3.Name = "UiTextBox3"
        Me.UiTextBox3.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.LeftTop Or Sunny.UI.UICornerRadiusSides.LeftBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox3.ReadOnly = True
        Me.UiTextBox3.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox3.RectSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.UiTextBox3.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox3.ShowText = False
        Me.UiTextBox3.Size = New System.Drawing.Size(36, 29)
        Me.UiTextBox3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox3.TabIndex = 126
        Me.UiTextBox3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTextBox3.Watermark = ""
        Me.UiTextBox3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel7
        '
        Me.UiLabel7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel7.Location = New System.Drawing.Point(8, 227)
        Me.UiLabel7.Name = "UiLabel7"
        Me.UiLabel7.Size = New System.Drawing.Size(142, 23)
        Me.UiLabel7.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel7.TabIndex = 122
        Me.UiLabel7.Text = "计算量6"
        Me.UiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel7.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton7
        '
        Me.UiSymbolButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton7.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton7.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton7.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton7.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton7.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton7.Location = New System.Drawing.Point(496, 29)
        Me.UiSymbolButton7.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton7.Name = "UiSymbolButton7"
        Me.UiSymbolButton7.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton7.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton7.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton7.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton7.Size = New System.Drawing.Size(37, 29)
        Me.UiSymbolButton7.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiSymbolButton7.Symbol = 61761
        Me.UiSymbolButton7.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton7.SymbolSize = 22
        Me.UiSymbolButton7.TabIndex = 127
        Me.UiSymbolButton7.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton7.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel5
        '
        Me.UiLabel5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel5.Location = New System.Drawing.Point(8, 188)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Size = New System.Drawing.Size(142, 23)
        Me.UiLabel5.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel5.TabIndex = 122
        Me.UiLabel5.Text = "计算量5"
        Me.UiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton12
        '
        Me.UiSymbolButton12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton12.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton12.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton12.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton12.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton12.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton12.Location = New System.Drawing.Point(496, 302)
        Me.UiSymbolButton12.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton12.Name = "UiSymbolButton12"
        Me.UiSymbolButton12.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton12.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton12.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton12.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton12.Size = New System.Drawing.Size(37, 29)
        Me.UiSymbolButton12.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiSymbolButton12.Symbol = 61761
        Me.UiSymbolButton12.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton12.SymbolSize = 22
        Me.UiSymbolButton12.TabIndex = 127
        Me.UiSymbolButton12.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton12.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiTextBox1.Enabled = False
        Me.UiTextBox1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox1.Location = New System.Drawing.Point(162, 107)
        Me.UiTextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox1.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox1.Name = "UiTextBox1"
        Me.UiTextBox1.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.LeftTop Or Sunny.UI.UICornerRadiusSides.LeftBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox1.ReadOnly = True
        Me.UiTextBox1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox1.RectSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.UiTextBox1.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox1.ShowText = False
        Me.UiTextBox1.Size = New System.Drawing.Size(36, 29)
        Me.UiTextBox1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox1.TabIndex = 126
        Me.UiTextBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTextBox1.Watermark = ""
        Me.UiTextBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton11
        '
        Me.UiSymbolButton11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton11.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton11.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton11.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton11.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton11.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton11.Location = New System.Drawing.Point(496, 263)
        Me.UiSymbolButton11.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton11.Name = "UiSymbolButton11"
        Me.UiSymbolButton11.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton11.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton11.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton11.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton11.Size = New System.Drawing.Size(37, 29)
        Me.UiSymbolButton11.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiSymbolButton11.Symbol = 61761
        Me.UiSymbolButton11.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton11.SymbolSize = 22
        Me.UiSymbolButton11.TabIndex = 127
        Me.UiSymbolButton11.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton11.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel3
        '
        Me.UiLabel3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel3.Location = New System.Drawing.Point(8, 149)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(142, 23)
        Me.UiLabel3.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel3.TabIndex = 122
        Me.UiLabel3.Text = "计算量4"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton10
        '
        Me.UiSymbolButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton10.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton10.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton10.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton10.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton10.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton10.Location = New System.Drawing.Point(496, 224)
        Me.UiSymbolButton10.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton10.Name = "UiSymbolButton10"
        Me.UiSymbolButton10.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton10.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton10.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton10.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton10.Size = New System.Drawing.Size(37, 29)
        Me.UiSymbolButton10.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiSymbolButton10.Symbol = 61761
        Me.UiSymbolButton10.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton10.SymbolSize = 22
        Me.UiSymbolButton10.TabIndex = 127
        Me.UiSymbolButton10.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton10.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton9
        '
        Me.UiSymbolButton9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton9.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton9.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton9.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton9.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton9.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton9.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton9.Location = New System.Drawing.Point(496, 185)
        Me.UiSymbolButton9.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton9.Name = "UiSymbolButton9"
        Me.UiSymbolButton9.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton9.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton9.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton9.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton9.Size = New System.Drawing.Size(37, 29)
        Me.UiSymbolButton9.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiSymbolButton9.Symbol = 61761
        Me.UiSymbolButton9.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton9.SymbolSize = 22
        Me.UiSymbolButton9.TabIndex = 127
        Me.UiSymbolButton9.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton9.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel1
        '
        Me.UiLabel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel1.Location = New System.Drawing.Point(8, 110)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(142, 23)
        Me.UiLabel1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel1.TabIndex = 122
        Me.UiLabel1.Text = "计算量3"
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton5
        '
        Me.UiSymbolButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton5.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton5.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton5.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton5.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton5.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton5.Location = New System.Drawing.Point(496, 146)
        Me.UiSymbolButton5.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton5.Name = "UiSymbolButton5"
        Me.UiSymbolButton5.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton5.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton5.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton5.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton5.Size = New System.Drawing.Size(37, 29)
        Me.UiSymbolButton5.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiSymbolButton5.Symbol = 61761
        Me.UiSymbolButton5.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton5.SymbolSize = 22
        Me.UiSymbolButton5.TabIndex = 127
        Me.UiSymbolButton5.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox11
        '
        Me.UiTextBox11.ButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox11.ButtonFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox11.ButtonFillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox11.ButtonRectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox11.ButtonRectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiTextBox11.ButtonRectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiTextBox11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox11.Enabled = False
        Me.UiTextBox11.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox11.Location = New System.Drawing.Point(162, 68)
        Me.UiTextBox11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox11.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox11.Name = "UiTextBox11"
        Me.UiTextBox11.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.LeftTop Or Sunny.UI.UICornerRadiusSides.LeftBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox11.ReadOnly = True
        Me.UiTextBox11.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox11.RectSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.UiTextBox11.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox11.ShowText = False
        Me.UiTextBox11.Size = New System.Drawing.Size(36, 29)
        Me.UiTextBox11.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox11.TabIndex = 126
        Me.UiTextBox11.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTextBox11.Watermark = ""
        Me.UiTextBox11.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiSymbolButton1.Location = New System.Drawing.Point(496, 107)
        Me.UiSymbolButton1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton1.Name = "UiSymbolButton1"
        Me.UiSymbolButton1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton1.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton1.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton1.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton1.Size = New System.Drawing.Size(37, 29)
        Me.UiSymbolButton1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiSymbolButton1.Symbol = 61761
        Me.UiSymbolButton1.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton1.SymbolSize = 22
        Me.UiSymbolButton1.TabIndex = 127
        Me.UiSymbolButton1.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel11
        '
        Me.UiLabel11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel11.Location = New System.Drawing.Point(8, 71)
        Me.UiLabel11.Name = "UiLabel11"
        Me.UiLabel11.Size = New System.Drawing.Size(142, 23)
        Me.UiLabel11.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel11.TabIndex = 122
        Me.UiLabel11.Text = "计算量2"
        Me.UiLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel11.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton8
        '
        Me.UiSymbolButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton8.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton8.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton8.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton8.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton8.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton8.Location = New System.Drawing.Point(496, 68)
        Me.UiSymbolButton8.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton8.Name = "UiSymbolButton8"
        Me.UiSymbolButton8.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton8.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton8.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton8.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton8.Size = New System.Drawing.Size(37, 29)
        Me.UiSymbolButton8.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiSymbolButton8.Symbol = 61761
        Me.UiSymbolButton8.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton8.SymbolSize = 22
        Me.UiSymbolButton8.TabIndex = 127
        Me.UiSymbolButton8.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton8.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.txtVarbName.Enabled = False
        Me.txtVarbName.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtVarbName.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtVarbName.Location = New System.Drawing.Point(204, 122)
        Me.txtVarbName.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtVarbName.MinimumSize = New System.Drawing.Size(1, 16)
        Me.txtVarbName.Name = "txtVarbName"
        Me.txtVarbName.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.RightTop Or Sunny.UI.UICornerRadiusSides.RightBottom), Sunny.UI.UICornerRadiusSides)
        Me.txtVarbName.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.txtVarbName.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.txtVarbName.ShowText = False
        Me.txtVarbName.Size = New System.Drawing.Size(294, 29)
        Me.txtVarbName.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.txtVarbName.TabIndex = 125
        Me.txtVarbName.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtVarbName.Watermark = ""
        Me.txtVarbName.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.txtVarbID.Location = New System.Drawing.Point(169, 122)
        Me.txtVarbID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtVarbID.MinimumSize = New System.Drawing.Size(1, 16)
        Me.txtVarbID.Name = "txtVarbID"
        Me.txtVarbID.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.LeftTop Or Sunny.UI.UICornerRadiusSides.LeftBottom), Sunny.UI.UICornerRadiusSides)
        Me.txtVarbID.ReadOnly = True
        Me.txtVarbID.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.txtVarbID.RectSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.txtVarbID.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.txtVarbID.ShowText = False
        Me.txtVarbID.Size = New System.Drawing.Size(36, 29)
        Me.txtVarbID.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.txtVarbID.TabIndex = 126
        Me.txtVarbID.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtVarbID.Watermark = ""
        Me.txtVarbID.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiSymbolButton2.Location = New System.Drawing.Point(503, 122)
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
        Me.UiSymbolButton2.TabIndex = 127
        Me.UiSymbolButton2.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton6
        '
        Me.UiSymbolButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton6.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton6.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton6.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton6.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton6.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton6.Location = New System.Drawing.Point(504, 161)
        Me.UiSymbolButton6.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton6.Name = "UiSymbolButton6"
        Me.UiSymbolButton6.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton6.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton6.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton6.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton6.Size = New System.Drawing.Size(37, 29)
        Me.UiSymbolButton6.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiSymbolButton6.Symbol = 61761
        Me.UiSymbolButton6.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton6.SymbolSize = 22
        Me.UiSymbolButton6.TabIndex = 127
        Me.UiSymbolButton6.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiTextBox7.Enabled = False
        Me.UiTextBox7.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox7.Location = New System.Drawing.Point(170, 161)
        Me.UiTextBox7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox7.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox7.Name = "UiTextBox7"
        Me.UiTextBox7.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.LeftTop Or Sunny.UI.UICornerRadiusSides.LeftBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox7.ReadOnly = True
        Me.UiTextBox7.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox7.RectSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.UiTextBox7.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox7.ShowText = False
        Me.UiTextBox7.Size = New System.Drawing.Size(36, 29)
        Me.UiTextBox7.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox7.TabIndex = 126
        Me.UiTextBox7.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTextBox7.Watermark = ""
        Me.UiTextBox7.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiTextBox8.Enabled = False
        Me.UiTextBox8.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox8.Location = New System.Drawing.Point(205, 161)
        Me.UiTextBox8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox8.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox8.Name = "UiTextBox8"
        Me.UiTextBox8.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.RightTop Or Sunny.UI.UICornerRadiusSides.RightBottom), Sunny.UI.UICornerRadiusSides)
        Me.UiTextBox8.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox8.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox8.ShowText = False
        Me.UiTextBox8.Size = New System.Drawing.Size(294, 29)
        Me.UiTextBox8.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox8.TabIndex = 125
        Me.UiTextBox8.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox8.Watermark = ""
        Me.UiTextBox8.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel14
        '
        Me.UiLabel14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel14.Location = New System.Drawing.Point(15, 203)
        Me.UiLabel14.Name = "UiLabel14"
        Me.UiLabel14.Size = New System.Drawing.Size(142, 23)
        Me.UiLabel14.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel14.TabIndex = 122
        Me.UiLabel14.Text = "绑定模块"
        Me.UiLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel14.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiComboBox1.Location = New System.Drawing.Point(170, 200)
        Me.UiComboBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox1.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox1.Name = "UiComboBox1"
        Me.UiComboBox1.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiComboBox1.Size = New System.Drawing.Size(328, 29)
        Me.UiComboBox1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiComboBox1.TabIndex = 123
        Me.UiComboBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox1.Watermark = ""
        Me.UiComboBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Frm_EditHomeModule
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(554, 632)
        Me.ControlBoxFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Controls.Add(Me.UiTextBox8)
        Me.Controls.Add(Me.txtVarbName)
        Me.Controls.Add(Me.UiComboBox1)
        Me.Controls.Add(Me.UiTextBox7)
        Me.Controls.Add(Me.UiSymbolButton6)
        Me.Controls.Add(Me.txtVarbID)
        Me.Controls.Add(Me.UiSymbolButton2)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.UiLabel14)
        Me.Controls.Add(Me.UiLabel6)
        Me.Controls.Add(Me.UiLabel2)
        Me.Controls.Add(Me.UiLabel9)
        Me.Controls.Add(Me.UiSymbolButton4)
        Me.Controls.Add(Me.UiSymbolButton3)
        Me.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_EditHomeModule"
        Me.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.ShowInTaskbar = False
        Me.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.StyleCustomMode = True
        Me.Text = "编辑模块"
        Me.TextAlignment = System.Drawing.StringAlignment.Center
        Me.TitleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.TitleFont = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ZoomScaleRect = New System.Drawing.Rectangle(15, 15, 800, 450)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents UiSymbolButton4 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Friend WithEvents UiLabel9 As Sunny.UI.UILabel
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents UiLabel4 As Sunny.UI.UILabel
    Friend WithEvents UiLabel6 As Sunny.UI.UILabel
    Friend WithEvents UiGroupBox1 As Sunny.UI.UIGroupBox
    Friend WithEvents UiLabel11 As Sunny.UI.UILabel
    Friend WithEvents UiTextBox10 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox9 As Sunny.UI.UITextBox
    Private WithEvents UiSymbolButton7 As Sunny.UI.UISymbolButton
    Friend WithEvents UiTextBox12 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox11 As Sunny.UI.UITextBox
    Private WithEvents UiSymbolButton8 As Sunny.UI.UISymbolButton
    Friend WithEvents txtVarbName As Sunny.UI.UITextBox
    Friend WithEvents txtVarbID As Sunny.UI.UITextBox
    Private WithEvents UiSymbolButton2 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton6 As Sunny.UI.UISymbolButton
    Friend WithEvents UiTextBox7 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox8 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel14 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox1 As Sunny.UI.UIComboBox
    Friend WithEvents UiTextBox18 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox16 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox14 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox6 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox4 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox17 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox2 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox15 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox13 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox5 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel10 As Sunny.UI.UILabel
    Friend WithEvents UiLabel8 As Sunny.UI.UILabel
    Friend WithEvents UiTextBox3 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel7 As Sunny.UI.UILabel
    Friend WithEvents UiLabel5 As Sunny.UI.UILabel
    Private WithEvents UiSymbolButton12 As Sunny.UI.UISymbolButton
    Friend WithEvents UiTextBox1 As Sunny.UI.UITextBox
    Private WithEvents UiSymbolButton11 As Sunny.UI.UISymbolButton
    Friend WithEvents UiLabel3 As Sunny.UI.UILabel
    Private WithEvents UiSymbolButton10 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton9 As Sunny.UI.UISymbolButton
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Private WithEvents UiSymbolButton5 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton1 As Sunny.UI.UISymbolButton
End Class
