<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_ColorSet
    Inherits Sunny.UI.UIPage

    'UserControl 重写 Dispose，以清理组件列表。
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
    '不要使用代码编辑器修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.UiPanel1 = New Sunny.UI.UIPanel()
        Me.UiSymbolButton2 = New Sunny.UI.UISymbolButton()
        Me.UiLine1 = New Sunny.UI.UILine()
        Me.uiSymbolButton1 = New Sunny.UI.UISymbolButton()
        Me.UiFlowLayoutPanel1 = New Sunny.UI.UIFlowLayoutPanel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.UiPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiPanel1
        '
        Me.UiPanel1.Controls.Add(Me.UiSymbolButton2)
        Me.UiPanel1.Controls.Add(Me.UiLine1)
        Me.UiPanel1.Controls.Add(Me.uiSymbolButton1)
        Me.UiPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UiPanel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel1.Location = New System.Drawing.Point(0, 0)
        Me.UiPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel1.Name = "UiPanel1"
        Me.UiPanel1.Radius = 0
        Me.UiPanel1.RectSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.None
        Me.UiPanel1.Size = New System.Drawing.Size(1093, 47)
        Me.UiPanel1.TabIndex = 4
        Me.UiPanel1.Text = Nothing
        Me.UiPanel1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiPanel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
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
        Me.UiSymbolButton2.Location = New System.Drawing.Point(146, 5)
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
        Me.UiSymbolButton2.TabIndex = 84
        Me.UiSymbolButton2.Text = "删除全部"
        Me.UiSymbolButton2.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine1
        '
        Me.UiLine1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiLine1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine1.Location = New System.Drawing.Point(0, 45)
        Me.UiLine1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine1.Name = "UiLine1"
        Me.UiLine1.Size = New System.Drawing.Size(1093, 2)
        Me.UiLine1.TabIndex = 81
        Me.UiLine1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'uiSymbolButton1
        '
        Me.uiSymbolButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uiSymbolButton1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.uiSymbolButton1.Location = New System.Drawing.Point(12, 5)
        Me.uiSymbolButton1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.uiSymbolButton1.Name = "uiSymbolButton1"
        Me.uiSymbolButton1.Padding = New System.Windows.Forms.Padding(35, 10, 0, 0)
        Me.uiSymbolButton1.Size = New System.Drawing.Size(114, 35)
        Me.uiSymbolButton1.Symbol = 61543
        Me.uiSymbolButton1.SymbolOffset = New System.Drawing.Point(-35, 1)
        Me.uiSymbolButton1.SymbolSize = 22
        Me.uiSymbolButton1.TabIndex = 80
        Me.uiSymbolButton1.Text = "添加配色"
        Me.uiSymbolButton1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.uiSymbolButton1.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.uiSymbolButton1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiFlowLayoutPanel1
        '
        Me.UiFlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiFlowLayoutPanel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiFlowLayoutPanel1.Location = New System.Drawing.Point(0, 47)
        Me.UiFlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiFlowLayoutPanel1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiFlowLayoutPanel1.Name = "UiFlowLayoutPanel1"
        Me.UiFlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(15, 2, 2, 2)
        Me.UiFlowLayoutPanel1.ShowText = False
        Me.UiFlowLayoutPanel1.Size = New System.Drawing.Size(1093, 646)
        Me.UiFlowLayoutPanel1.TabIndex = 5
        Me.UiFlowLayoutPanel1.Text = "UiFlowLayoutPanel1"
        Me.UiFlowLayoutPanel1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiFlowLayoutPanel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'Frm_ColorSet
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1093, 693)
        Me.Controls.Add(Me.UiFlowLayoutPanel1)
        Me.Controls.Add(Me.UiPanel1)
        Me.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Name = "Frm_ColorSet"
        Me.Text = "Frm_PortSet"
        Me.TitleFont = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UiPanel1 As Sunny.UI.UIPanel
    Friend WithEvents UiFlowLayoutPanel1 As Sunny.UI.UIFlowLayoutPanel
    Private WithEvents uiSymbolButton1 As Sunny.UI.UISymbolButton
    Friend WithEvents UiLine1 As Sunny.UI.UILine
    Private WithEvents UiSymbolButton2 As Sunny.UI.UISymbolButton
    Friend WithEvents Timer1 As Timer
End Class
