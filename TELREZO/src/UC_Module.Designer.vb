<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UC_Module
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.UiSymbolButton3 = New Sunny.UI.UISymbolButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.UiSymbolButton5 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton2 = New Sunny.UI.UISymbolButton()
        Me.uiSymbolButton1 = New Sunny.UI.UISymbolButton()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiTextBox1 = New Sunny.UI.UITextBox()
        Me.UiTextBox0 = New Sunny.UI.UITextBox()
        Me.UiSymbolButton6 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton4 = New Sunny.UI.UISymbolButton()
        Me.UiSwitch1 = New Sunny.UI.UISwitch()
        Me.UiTitlePanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiTitlePanel1
        '
        Me.UiTitlePanel1.Controls.Add(Me.PictureBox1)
        Me.UiTitlePanel1.Controls.Add(Me.UiSymbolButton3)
        Me.UiTitlePanel1.Controls.Add(Me.Panel1)
        Me.UiTitlePanel1.Controls.Add(Me.UiSwitch1)
        Me.UiTitlePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTitlePanel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTitlePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UiTitlePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.UiTitlePanel1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiTitlePanel1.Name = "UiTitlePanel1"
        Me.UiTitlePanel1.Padding = New System.Windows.Forms.Padding(0, 35, 0, 0)
        Me.UiTitlePanel1.ShowText = False
        Me.UiTitlePanel1.Size = New System.Drawing.Size(432, 143)
        Me.UiTitlePanel1.Style = Sunny.UI.UIStyle.Custom
        Me.UiTitlePanel1.TabIndex = 0
        Me.UiTitlePanel1.Text = Nothing
        Me.UiTitlePanel1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTitlePanel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.ic_pv
        Me.PictureBox1.Location = New System.Drawing.Point(330, 46)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(92, 84)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 117
        Me.PictureBox1.TabStop = False
        '
        'UiSymbolButton3
        '
        Me.UiSymbolButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.Location = New System.Drawing.Point(392, -1)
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
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.UiSymbolButton5)
        Me.Panel1.Controls.Add(Me.UiSymbolButton2)
        Me.Panel1.Controls.Add(Me.uiSymbolButton1)
        Me.Panel1.Controls.Add(Me.UiLabel1)
        Me.Panel1.Controls.Add(Me.UiTextBox1)
        Me.Panel1.Controls.Add(Me.UiTextBox0)
        Me.Panel1.Controls.Add(Me.UiSymbolButton6)
        Me.Panel1.Controls.Add(Me.UiSymbolButton4)
        Me.Panel1.Location = New System.Drawing.Point(3, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(426, 98)
        Me.Panel1.TabIndex = 114
        '
        'UiSymbolButton5
        '
        Me.UiSymbolButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton5.Location = New System.Drawing.Point(186, 52)
        Me.UiSymbolButton5.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton5.Name = "UiSymbolButton5"
        Me.UiSymbolButton5.Size = New System.Drawing.Size(127, 30)
        Me.UiSymbolButton5.Style = Sunny.UI.UIStyle.Custom
        Me.UiSymbolButton5.Symbol = 61502
        Me.UiSymbolButton5.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton5.SymbolSize = 22
        Me.UiSymbolButton5.TabIndex = 115
        Me.UiSymbolButton5.Text = "图标设置"
        Me.UiSymbolButton5.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton2
        '
        Me.UiSymbolButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton2.Location = New System.Drawing.Point(151, 89)
        Me.UiSymbolButton2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton2.Name = "UiSymbolButton2"
        Me.UiSymbolButton2.Size = New System.Drawing.Size(127, 30)
        Me.UiSymbolButton2.Style = Sunny.UI.UIStyle.Custom
        Me.UiSymbolButton2.Symbol = 61568
        Me.UiSymbolButton2.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton2.SymbolSize = 22
        Me.UiSymbolButton2.TabIndex = 115
        Me.UiSymbolButton2.Text = "曲线设置"
        Me.UiSymbolButton2.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton2.Visible = False
        Me.UiSymbolButton2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'uiSymbolButton1
        '
        Me.uiSymbolButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uiSymbolButton1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.uiSymbolButton1.Location = New System.Drawing.Point(13, 89)
        Me.uiSymbolButton1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.uiSymbolButton1.Name = "uiSymbolButton1"
        Me.uiSymbolButton1.Size = New System.Drawing.Size(127, 30)
        Me.uiSymbolButton1.Style = Sunny.UI.UIStyle.Custom
        Me.uiSymbolButton1.Symbol = 61952
        Me.uiSymbolButton1.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.uiSymbolButton1.SymbolSize = 22
        Me.uiSymbolButton1.TabIndex = 115
        Me.uiSymbolButton1.Text = "表头设置"
        Me.uiSymbolButton1.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.uiSymbolButton1.Visible = False
        Me.uiSymbolButton1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel1
        '
        Me.UiLabel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel1.Location = New System.Drawing.Point(10, 8)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(80, 23)
        Me.UiLabel1.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel1.TabIndex = 108
        Me.UiLabel1.Text = "模块名称"
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox1
        '
        Me.UiTextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox1.Location = New System.Drawing.Point(97, 5)
        Me.UiTextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox1.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox1.Name = "UiTextBox1"
        Me.UiTextBox1.ShowText = False
        Me.UiTextBox1.Size = New System.Drawing.Size(216, 29)
        Me.UiTextBox1.Style = Sunny.UI.UIStyle.Custom
        Me.UiTextBox1.TabIndex = 112
        Me.UiTextBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox1.Watermark = ""
        Me.UiTextBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox0
        '
        Me.UiTextBox0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox0.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox0.Location = New System.Drawing.Point(61, 11)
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
        'UiSymbolButton6
        '
        Me.UiSymbolButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton6.Location = New System.Drawing.Point(13, 109)
        Me.UiSymbolButton6.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton6.Name = "UiSymbolButton6"
        Me.UiSymbolButton6.Size = New System.Drawing.Size(127, 30)
        Me.UiSymbolButton6.Style = Sunny.UI.UIStyle.Custom
        Me.UiSymbolButton6.Symbol = 261930
        Me.UiSymbolButton6.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton6.SymbolSize = 22
        Me.UiSymbolButton6.TabIndex = 115
        Me.UiSymbolButton6.Text = "状态设置"
        Me.UiSymbolButton6.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton6.Visible = False
        Me.UiSymbolButton6.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton4
        '
        Me.UiSymbolButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton4.Location = New System.Drawing.Point(13, 52)
        Me.UiSymbolButton4.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton4.Name = "UiSymbolButton4"
        Me.UiSymbolButton4.Size = New System.Drawing.Size(127, 30)
        Me.UiSymbolButton4.Style = Sunny.UI.UIStyle.Custom
        Me.UiSymbolButton4.Symbol = 61641
        Me.UiSymbolButton4.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton4.SymbolSize = 22
        Me.UiSymbolButton4.TabIndex = 115
        Me.UiSymbolButton4.Text = "数据设置"
        Me.UiSymbolButton4.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSwitch1
        '
        Me.UiSwitch1.Active = True
        Me.UiSwitch1.BackColor = System.Drawing.Color.Transparent
        Me.UiSwitch1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSwitch1.Location = New System.Drawing.Point(179, 7)
        Me.UiSwitch1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSwitch1.Name = "UiSwitch1"
        Me.UiSwitch1.Size = New System.Drawing.Size(60, 27)
        Me.UiSwitch1.Style = Sunny.UI.UIStyle.Custom
        Me.UiSwitch1.TabIndex = 113
        Me.UiSwitch1.Text = "UiSwitch3"
        Me.UiSwitch1.Visible = False
        Me.UiSwitch1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UC_Module
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.UiTitlePanel1)
        Me.DoubleBuffered = True
        Me.Name = "UC_Module"
        Me.Size = New System.Drawing.Size(432, 143)
        Me.UiTitlePanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents UiTitlePanel1 As Sunny.UI.UITitlePanel
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents UiTextBox0 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox1 As Sunny.UI.UITextBox
    Friend WithEvents Panel1 As Panel
    Private WithEvents UiSymbolButton2 As Sunny.UI.UISymbolButton
    Private WithEvents uiSymbolButton1 As Sunny.UI.UISymbolButton
    Public WithEvents UiSwitch1 As Sunny.UI.UISwitch
    Private WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Friend WithEvents PictureBox1 As PictureBox
    Private WithEvents UiSymbolButton5 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton4 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton6 As Sunny.UI.UISymbolButton
End Class
