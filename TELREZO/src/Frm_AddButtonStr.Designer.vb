<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_AddButtonStr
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
        Me.uiSymbolButton1 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton2 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton3 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton4 = New Sunny.UI.UISymbolButton()
        Me.UiFlowLayoutPanel1 = New Sunny.UI.UIFlowLayoutPanel()
        Me.SuspendLayout()
        '
        'uiSymbolButton1
        '
        Me.uiSymbolButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uiSymbolButton1.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.uiSymbolButton1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.uiSymbolButton1.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.uiSymbolButton1.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.uiSymbolButton1.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.uiSymbolButton1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.uiSymbolButton1.Location = New System.Drawing.Point(7, 45)
        Me.uiSymbolButton1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.uiSymbolButton1.Name = "uiSymbolButton1"
        Me.uiSymbolButton1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.uiSymbolButton1.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.uiSymbolButton1.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.uiSymbolButton1.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.uiSymbolButton1.Size = New System.Drawing.Size(123, 35)
        Me.uiSymbolButton1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.uiSymbolButton1.Symbol = 61543
        Me.uiSymbolButton1.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.uiSymbolButton1.SymbolSize = 22
        Me.uiSymbolButton1.TabIndex = 81
        Me.uiSymbolButton1.Text = "添加选项"
        Me.uiSymbolButton1.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.uiSymbolButton1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton2
        '
        Me.UiSymbolButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton2.FillColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.UiSymbolButton2.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.UiSymbolButton2.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.UiSymbolButton2.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UiSymbolButton2.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UiSymbolButton2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton2.Location = New System.Drawing.Point(147, 45)
        Me.UiSymbolButton2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton2.Name = "UiSymbolButton2"
        Me.UiSymbolButton2.RectColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.UiSymbolButton2.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.UiSymbolButton2.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UiSymbolButton2.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UiSymbolButton2.Size = New System.Drawing.Size(123, 35)
        Me.UiSymbolButton2.Style = Sunny.UI.UIStyle.Red
        Me.UiSymbolButton2.StyleCustomMode = True
        Me.UiSymbolButton2.Symbol = 61453
        Me.UiSymbolButton2.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton2.SymbolSize = 22
        Me.UiSymbolButton2.TabIndex = 81
        Me.UiSymbolButton2.Text = "删除全部"
        Me.UiSymbolButton2.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiSymbolButton3.Location = New System.Drawing.Point(118, 350)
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
        Me.UiSymbolButton3.TabIndex = 81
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
        Me.UiSymbolButton4.Location = New System.Drawing.Point(227, 350)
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
        Me.UiSymbolButton4.TabIndex = 81
        Me.UiSymbolButton4.Text = "取消"
        Me.UiSymbolButton4.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiFlowLayoutPanel1
        '
        Me.UiFlowLayoutPanel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiFlowLayoutPanel1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UiFlowLayoutPanel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiFlowLayoutPanel1.Location = New System.Drawing.Point(5, 88)
        Me.UiFlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiFlowLayoutPanel1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiFlowLayoutPanel1.Name = "UiFlowLayoutPanel1"
        Me.UiFlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(2)
        Me.UiFlowLayoutPanel1.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiFlowLayoutPanel1.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiFlowLayoutPanel1.ShowText = False
        Me.UiFlowLayoutPanel1.Size = New System.Drawing.Size(433, 250)
        Me.UiFlowLayoutPanel1.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiFlowLayoutPanel1.TabIndex = 82
        Me.UiFlowLayoutPanel1.Text = "UiFlowLayoutPanel1"
        Me.UiFlowLayoutPanel1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiFlowLayoutPanel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Frm_AddButtonStr
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(445, 395)
        Me.ControlBoxFillHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Controls.Add(Me.UiFlowLayoutPanel1)
        Me.Controls.Add(Me.UiSymbolButton2)
        Me.Controls.Add(Me.UiSymbolButton4)
        Me.Controls.Add(Me.UiSymbolButton3)
        Me.Controls.Add(Me.uiSymbolButton1)
        Me.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_AddButtonStr"
        Me.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.ShowInTaskbar = False
        Me.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.Text = "按键选项设置"
        Me.TextAlignment = System.Drawing.StringAlignment.Center
        Me.TitleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.TitleFont = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ZoomScaleRect = New System.Drawing.Rectangle(15, 15, 800, 510)
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents uiSymbolButton1 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton2 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton4 As Sunny.UI.UISymbolButton
    Friend WithEvents UiFlowLayoutPanel1 As Sunny.UI.UIFlowLayoutPanel
End Class
