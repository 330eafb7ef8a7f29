<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_AddVarStr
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
        Me.UiLine1 = New Sunny.UI.UILine()
        Me.UiTextBox1 = New Sunny.UI.UITextBox()
        Me.UiTextBox2 = New Sunny.UI.UITextBox()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiLabel2 = New Sunny.UI.UILabel()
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
        Me.UiSymbolButton4.Location = New System.Drawing.Point(268, 483)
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
        Me.UiSymbolButton3.Location = New System.Drawing.Point(159, 483)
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
        'UiLine1
        '
        Me.UiLine1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.UiLine1.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiLine1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiLine1.LineDashStyle = Sunny.UI.UILineDashStyle.Solid
        Me.UiLine1.Location = New System.Drawing.Point(1, 468)
        Me.UiLine1.Margin = New System.Windows.Forms.Padding(0)
        Me.UiLine1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine1.Name = "UiLine1"
        Me.UiLine1.Size = New System.Drawing.Size(522, 11)
        Me.UiLine1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLine1.TabIndex = 126
        Me.UiLine1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiTextBox1.Location = New System.Drawing.Point(9, 67)
        Me.UiTextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox1.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox1.Multiline = True
        Me.UiTextBox1.Name = "UiTextBox1"
        Me.UiTextBox1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox1.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox1.ShowScrollBar = True
        Me.UiTextBox1.ShowText = False
        Me.UiTextBox1.Size = New System.Drawing.Size(251, 396)
        Me.UiTextBox1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox1.TabIndex = 0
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
        Me.UiTextBox2.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiTextBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox2.Location = New System.Drawing.Point(266, 67)
        Me.UiTextBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox2.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox2.Multiline = True
        Me.UiTextBox2.Name = "UiTextBox2"
        Me.UiTextBox2.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox2.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiTextBox2.ShowScrollBar = True
        Me.UiTextBox2.ShowText = False
        Me.UiTextBox2.Size = New System.Drawing.Size(251, 396)
        Me.UiTextBox2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiTextBox2.TabIndex = 0
        Me.UiTextBox2.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox2.Watermark = ""
        Me.UiTextBox2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel1
        '
        Me.UiLabel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel1.Location = New System.Drawing.Point(76, 39)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(120, 23)
        Me.UiLabel1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel1.TabIndex = 129
        Me.UiLabel1.Text = "中文"
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiLabel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel2
        '
        Me.UiLabel2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel2.Location = New System.Drawing.Point(334, 39)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(120, 23)
        Me.UiLabel2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiLabel2.TabIndex = 129
        Me.UiLabel2.Text = "英文"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiLabel2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Frm_AddVarStr
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(525, 529)
        Me.ControlBoxFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Controls.Add(Me.UiLabel2)
        Me.Controls.Add(Me.UiLabel1)
        Me.Controls.Add(Me.UiTextBox2)
        Me.Controls.Add(Me.UiTextBox1)
        Me.Controls.Add(Me.UiLine1)
        Me.Controls.Add(Me.UiSymbolButton4)
        Me.Controls.Add(Me.UiSymbolButton3)
        Me.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_AddVarStr"
        Me.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.ShowInTaskbar = False
        Me.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.StyleCustomMode = True
        Me.Text = "批量添加字符串"
        Me.TextAlignment = System.Drawing.StringAlignment.Center
        Me.TitleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.TitleFont = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ZoomScaleRect = New System.Drawing.Rectangle(15, 15, 800, 450)
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents UiSymbolButton4 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Friend WithEvents UiLine1 As Sunny.UI.UILine
    Friend WithEvents UiTextBox1 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox2 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
End Class
