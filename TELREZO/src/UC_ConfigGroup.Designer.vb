<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UC_ConfigGroup
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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
        Me.UiTitlePanel1 = New Sunny.UI.UITitlePanel()
        Me.UiLine1 = New Sunny.UI.UILine()
        Me.uiSymbolButton1 = New Sunny.UI.UISymbolButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.UiSymbolButton3 = New Sunny.UI.UISymbolButton()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiTextBox0 = New Sunny.UI.UITextBox()
        Me.UiTextBox1 = New Sunny.UI.UITextBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.UiLabel8 = New Sunny.UI.UILabel()
        Me.UiLabel6 = New Sunny.UI.UILabel()
        Me.UiLabel9 = New Sunny.UI.UILabel()
        Me.UiLabel11 = New Sunny.UI.UILabel()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.UiTitlePanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiTitlePanel1
        '
        Me.UiTitlePanel1.Controls.Add(Me.UiLabel4)
        Me.UiTitlePanel1.Controls.Add(Me.UiLabel8)
        Me.UiTitlePanel1.Controls.Add(Me.UiLabel6)
        Me.UiTitlePanel1.Controls.Add(Me.UiLabel2)
        Me.UiTitlePanel1.Controls.Add(Me.UiLabel9)
        Me.UiTitlePanel1.Controls.Add(Me.UiLabel11)
        Me.UiTitlePanel1.Controls.Add(Me.UiLine1)
        Me.UiTitlePanel1.Controls.Add(Me.uiSymbolButton1)
        Me.UiTitlePanel1.Controls.Add(Me.FlowLayoutPanel1)
        Me.UiTitlePanel1.Controls.Add(Me.UiSymbolButton3)
        Me.UiTitlePanel1.Controls.Add(Me.UiLabel1)
        Me.UiTitlePanel1.Controls.Add(Me.UiTextBox0)
        Me.UiTitlePanel1.Controls.Add(Me.UiTextBox1)
        Me.UiTitlePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTitlePanel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTitlePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UiTitlePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.UiTitlePanel1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiTitlePanel1.Name = "UiTitlePanel1"
        Me.UiTitlePanel1.Padding = New System.Windows.Forms.Padding(0, 35, 0, 0)
        Me.UiTitlePanel1.ShowText = False
        Me.UiTitlePanel1.Size = New System.Drawing.Size(926, 147)
        Me.UiTitlePanel1.Style = Sunny.UI.UIStyle.Custom
        Me.UiTitlePanel1.TabIndex = 0
        Me.UiTitlePanel1.Text = Nothing
        Me.UiTitlePanel1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTitlePanel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLine1
        '
        Me.UiLine1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLine1.LineDashStyle = Sunny.UI.UILineDashStyle.Dash
        Me.UiLine1.Location = New System.Drawing.Point(3, 109)
        Me.UiLine1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiLine1.Name = "UiLine1"
        Me.UiLine1.Size = New System.Drawing.Size(923, 5)
        Me.UiLine1.Style = Sunny.UI.UIStyle.Custom
        Me.UiLine1.TabIndex = 119
        Me.UiLine1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'uiSymbolButton1
        '
        Me.uiSymbolButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uiSymbolButton1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.uiSymbolButton1.Location = New System.Drawing.Point(551, 42)
        Me.uiSymbolButton1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.uiSymbolButton1.Name = "uiSymbolButton1"
        Me.uiSymbolButton1.Padding = New System.Windows.Forms.Padding(35, 10, 0, 0)
        Me.uiSymbolButton1.Size = New System.Drawing.Size(118, 32)
        Me.uiSymbolButton1.Style = Sunny.UI.UIStyle.Custom
        Me.uiSymbolButton1.Symbol = 61543
        Me.uiSymbolButton1.SymbolOffset = New System.Drawing.Point(-40, 1)
        Me.uiSymbolButton1.SymbolSize = 22
        Me.uiSymbolButton1.TabIndex = 118
        Me.uiSymbolButton1.Text = "添加设置量"
        Me.uiSymbolButton1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.uiSymbolButton1.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.uiSymbolButton1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 116)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(920, 11)
        Me.FlowLayoutPanel1.TabIndex = 117
        '
        'UiSymbolButton3
        '
        Me.UiSymbolButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.Location = New System.Drawing.Point(885, 36)
        Me.UiSymbolButton3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton3.Name = "UiSymbolButton3"
        Me.UiSymbolButton3.Size = New System.Drawing.Size(39, 35)
        Me.UiSymbolButton3.Style = Sunny.UI.UIStyle.Custom
        Me.UiSymbolButton3.Symbol = 61453
        Me.UiSymbolButton3.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton3.SymbolSize = 22
        Me.UiSymbolButton3.TabIndex = 116
        Me.UiSymbolButton3.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel1
        '
        Me.UiLabel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel1.Location = New System.Drawing.Point(7, 49)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(95, 23)
        Me.UiLabel1.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel1.TabIndex = 108
        Me.UiLabel1.Text = "组名称"
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox0
        '
        Me.UiTextBox0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox0.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox0.Location = New System.Drawing.Point(71, 50)
        Me.UiTextBox0.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox0.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox0.Name = "UiTextBox0"
        Me.UiTextBox0.ShowText = False
        Me.UiTextBox0.Size = New System.Drawing.Size(17, 20)
        Me.UiTextBox0.Style = Sunny.UI.UIStyle.Custom
        Me.UiTextBox0.TabIndex = 111
        Me.UiTextBox0.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox0.Watermark = ""
        Me.UiTextBox0.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox1
        '
        Me.UiTextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox1.Location = New System.Drawing.Point(109, 44)
        Me.UiTextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox1.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox1.Name = "UiTextBox1"
        Me.UiTextBox1.ShowText = False
        Me.UiTextBox1.Size = New System.Drawing.Size(382, 29)
        Me.UiTextBox1.Style = Sunny.UI.UIStyle.Custom
        Me.UiTextBox1.TabIndex = 112
        Me.UiTextBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox1.Watermark = ""
        Me.UiTextBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel4
        '
        Me.UiLabel4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel4.Location = New System.Drawing.Point(370, 87)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(97, 18)
        Me.UiLabel4.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel4.TabIndex = 120
        Me.UiLabel4.Text = "输出地址"
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiLabel4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel8
        '
        Me.UiLabel8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel8.Location = New System.Drawing.Point(668, 87)
        Me.UiLabel8.Name = "UiLabel8"
        Me.UiLabel8.Size = New System.Drawing.Size(78, 18)
        Me.UiLabel8.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel8.TabIndex = 121
        Me.UiLabel8.Text = "偏移量"
        Me.UiLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiLabel8.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel6
        '
        Me.UiLabel6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel6.Location = New System.Drawing.Point(591, 87)
        Me.UiLabel6.Name = "UiLabel6"
        Me.UiLabel6.Size = New System.Drawing.Size(71, 18)
        Me.UiLabel6.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel6.TabIndex = 122
        Me.UiLabel6.Text = "倍率"
        Me.UiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiLabel6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel9
        '
        Me.UiLabel9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel9.Location = New System.Drawing.Point(266, 87)
        Me.UiLabel9.Name = "UiLabel9"
        Me.UiLabel9.Size = New System.Drawing.Size(96, 18)
        Me.UiLabel9.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel9.TabIndex = 123
        Me.UiLabel9.Text = "值"
        Me.UiLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiLabel9.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel11
        '
        Me.UiLabel11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel11.Location = New System.Drawing.Point(473, 87)
        Me.UiLabel11.Name = "UiLabel11"
        Me.UiLabel11.Size = New System.Drawing.Size(110, 18)
        Me.UiLabel11.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel11.TabIndex = 124
        Me.UiLabel11.Text = "输出类型"
        Me.UiLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiLabel11.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel2
        '
        Me.UiLabel2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel2.Location = New System.Drawing.Point(83, 87)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(96, 18)
        Me.UiLabel2.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel2.TabIndex = 123
        Me.UiLabel2.Text = "名称"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiLabel2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UC_ConfigGroup
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.UiTitlePanel1)
        Me.DoubleBuffered = True
        Me.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.Name = "UC_ConfigGroup"
        Me.Size = New System.Drawing.Size(926, 147)
        Me.UiTitlePanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiTitlePanel1 As Sunny.UI.UITitlePanel
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents UiTextBox0 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox1 As Sunny.UI.UITextBox
    Private WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Private WithEvents uiSymbolButton1 As Sunny.UI.UISymbolButton
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents UiLine1 As Sunny.UI.UILine
    Friend WithEvents UiLabel4 As Sunny.UI.UILabel
    Friend WithEvents UiLabel8 As Sunny.UI.UILabel
    Friend WithEvents UiLabel6 As Sunny.UI.UILabel
    Friend WithEvents UiLabel9 As Sunny.UI.UILabel
    Friend WithEvents UiLabel11 As Sunny.UI.UILabel
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel

End Class
