<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_ColorSet
    Inherits System.Windows.Forms.UserControl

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
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UiTitlePanel1 = New Sunny.UI.UITitlePanel()
        Me.UiSymbolButton3 = New Sunny.UI.UISymbolButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.UiIntegerUpDown1 = New Sunny.UI.UIIntegerUpDown()
        Me.UiTrackBar1 = New Sunny.UI.UITrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ColorID = New Sunny.UI.UILabel()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiTextBox1 = New Sunny.UI.UITextBox()
        Me.UiTextBox0 = New Sunny.UI.UITextBox()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.UiTitlePanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiTitlePanel1
        '
        Me.UiTitlePanel1.Controls.Add(Me.UiSymbolButton3)
        Me.UiTitlePanel1.Controls.Add(Me.Panel1)
        Me.UiTitlePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTitlePanel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTitlePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UiTitlePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.UiTitlePanel1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiTitlePanel1.Name = "UiTitlePanel1"
        Me.UiTitlePanel1.Padding = New System.Windows.Forms.Padding(0, 35, 0, 0)
        Me.UiTitlePanel1.ShowText = False
        Me.UiTitlePanel1.Size = New System.Drawing.Size(334, 288)
        Me.UiTitlePanel1.Style = Sunny.UI.UIStyle.Custom
        Me.UiTitlePanel1.TabIndex = 0
        Me.UiTitlePanel1.Text = Nothing
        Me.UiTitlePanel1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiTitlePanel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolButton3
        '
        Me.UiSymbolButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiSymbolButton3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton3.Location = New System.Drawing.Point(294, 36)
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
        Me.Panel1.Controls.Add(Me.UiIntegerUpDown1)
        Me.Panel1.Controls.Add(Me.UiTrackBar1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ColorID)
        Me.Panel1.Controls.Add(Me.UiLabel4)
        Me.Panel1.Controls.Add(Me.UiLabel1)
        Me.Panel1.Controls.Add(Me.UiTextBox1)
        Me.Panel1.Controls.Add(Me.UiTextBox0)
        Me.Panel1.Controls.Add(Me.UiLabel3)
        Me.Panel1.Controls.Add(Me.UiLabel2)
        Me.Panel1.Location = New System.Drawing.Point(3, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 247)
        Me.Panel1.TabIndex = 114
        '
        'UiIntegerUpDown1
        '
        Me.UiIntegerUpDown1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiIntegerUpDown1.HasMaximum = True
        Me.UiIntegerUpDown1.Location = New System.Drawing.Point(147, 178)
        Me.UiIntegerUpDown1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiIntegerUpDown1.Maximum = 255
        Me.UiIntegerUpDown1.MaximumEnabled = True
        Me.UiIntegerUpDown1.Minimum = 0
        Me.UiIntegerUpDown1.MinimumSize = New System.Drawing.Size(100, 0)
        Me.UiIntegerUpDown1.Name = "UiIntegerUpDown1"
        Me.UiIntegerUpDown1.ShowText = False
        Me.UiIntegerUpDown1.Size = New System.Drawing.Size(116, 29)
        Me.UiIntegerUpDown1.Style = Sunny.UI.UIStyle.Custom
        Me.UiIntegerUpDown1.TabIndex = 115
        Me.UiIntegerUpDown1.Text = "UiIntegerUpDown1"
        Me.UiIntegerUpDown1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiIntegerUpDown1.Value = 255
        Me.UiIntegerUpDown1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTrackBar1
        '
        Me.UiTrackBar1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTrackBar1.Location = New System.Drawing.Point(96, 213)
        Me.UiTrackBar1.Maximum = 255
        Me.UiTrackBar1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiTrackBar1.Name = "UiTrackBar1"
        Me.UiTrackBar1.Size = New System.Drawing.Size(219, 29)
        Me.UiTrackBar1.Style = Sunny.UI.UIStyle.Custom
        Me.UiTrackBar1.TabIndex = 114
        Me.UiTrackBar1.Text = "UiTrackBar1"
        Me.UiTrackBar1.Value = 255
        Me.UiTrackBar1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Location = New System.Drawing.Point(145, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 70)
        Me.Label1.TabIndex = 113
        '
        'ColorID
        '
        Me.ColorID.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ColorID.Location = New System.Drawing.Point(96, 10)
        Me.ColorID.Name = "ColorID"
        Me.ColorID.Size = New System.Drawing.Size(79, 23)
        Me.ColorID.Style = Sunny.UI.UIStyle.Custom
        Me.ColorID.TabIndex = 108
        Me.ColorID.Text = "0"
        Me.ColorID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ColorID.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel4
        '
        Me.UiLabel4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel4.Location = New System.Drawing.Point(10, 10)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(79, 23)
        Me.UiLabel4.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel4.TabIndex = 108
        Me.UiLabel4.Text = "ID"
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel1
        '
        Me.UiLabel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel1.Location = New System.Drawing.Point(10, 49)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(79, 23)
        Me.UiLabel1.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel1.TabIndex = 108
        Me.UiLabel1.Text = "名称"
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox1
        '
        Me.UiTextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox1.Location = New System.Drawing.Point(96, 46)
        Me.UiTextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox1.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox1.Name = "UiTextBox1"
        Me.UiTextBox1.ShowText = False
        Me.UiTextBox1.Size = New System.Drawing.Size(219, 29)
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
        Me.UiTextBox0.Location = New System.Drawing.Point(58, 52)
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
        'UiLabel3
        '
        Me.UiLabel3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel3.Location = New System.Drawing.Point(10, 181)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(130, 23)
        Me.UiLabel3.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel3.TabIndex = 108
        Me.UiLabel3.Text = "透明度"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel2
        '
        Me.UiLabel2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel2.Location = New System.Drawing.Point(10, 112)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(79, 23)
        Me.UiLabel2.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel2.TabIndex = 108
        Me.UiLabel2.Text = "颜色"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'ColorDialog1
        '
        Me.ColorDialog1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        '
        'UC_ColorSet
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.UiTitlePanel1)
        Me.DoubleBuffered = True
        Me.Name = "UC_ColorSet"
        Me.Size = New System.Drawing.Size(334, 288)
        Me.UiTitlePanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiTitlePanel1 As Sunny.UI.UITitlePanel
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents UiTextBox0 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox1 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Friend WithEvents Panel1 As Panel
    Private WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents UiTrackBar1 As Sunny.UI.UITrackBar
    Friend WithEvents Label1 As Label
    Friend WithEvents UiLabel3 As Sunny.UI.UILabel
    Friend WithEvents UiIntegerUpDown1 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents ColorID As Sunny.UI.UILabel
    Friend WithEvents UiLabel4 As Sunny.UI.UILabel
End Class
