<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_DataSet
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
        Me.uiSymbolButton1 = New Sunny.UI.UISymbolButton()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiTextBox1 = New Sunny.UI.UITextBox()
        Me.UiComboBox2 = New Sunny.UI.UIComboBox()
        Me.UiComboBox1 = New Sunny.UI.UIComboBox()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.UiTextBox0 = New Sunny.UI.UITextBox()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiLabel2 = New Sunny.UI.UILabel()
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
        Me.UiTitlePanel1.Size = New System.Drawing.Size(334, 242)
        Me.UiTitlePanel1.Style = Sunny.UI.UIStyle.Custom
        Me.UiTitlePanel1.TabIndex = 0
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
        Me.Panel1.Controls.Add(Me.uiSymbolButton1)
        Me.Panel1.Controls.Add(Me.UiLabel1)
        Me.Panel1.Controls.Add(Me.UiTextBox1)
        Me.Panel1.Controls.Add(Me.UiComboBox2)
        Me.Panel1.Controls.Add(Me.UiComboBox1)
        Me.Panel1.Controls.Add(Me.UiLabel4)
        Me.Panel1.Controls.Add(Me.UiTextBox0)
        Me.Panel1.Controls.Add(Me.UiLabel3)
        Me.Panel1.Controls.Add(Me.UiLabel2)
        Me.Panel1.Location = New System.Drawing.Point(3, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 196)
        Me.Panel1.TabIndex = 114
        '
        'uiSymbolButton1
        '
        Me.uiSymbolButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uiSymbolButton1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.uiSymbolButton1.Location = New System.Drawing.Point(115, 145)
        Me.uiSymbolButton1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.uiSymbolButton1.Name = "uiSymbolButton1"
        Me.uiSymbolButton1.Padding = New System.Windows.Forms.Padding(35, 10, 0, 0)
        Me.uiSymbolButton1.Size = New System.Drawing.Size(198, 30)
        Me.uiSymbolButton1.Style = Sunny.UI.UIStyle.Custom
        Me.uiSymbolButton1.Symbol = 361508
        Me.uiSymbolButton1.SymbolOffset = New System.Drawing.Point(-10, 1)
        Me.uiSymbolButton1.SymbolSize = 22
        Me.uiSymbolButton1.TabIndex = 113
        Me.uiSymbolButton1.Text = "编辑数据来源"
        Me.uiSymbolButton1.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.uiSymbolButton1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel1
        '
        Me.UiLabel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel1.Location = New System.Drawing.Point(10, 8)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(98, 23)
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
        Me.UiTextBox1.Location = New System.Drawing.Point(115, 5)
        Me.UiTextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiTextBox1.MinimumSize = New System.Drawing.Size(1, 16)
        Me.UiTextBox1.Name = "UiTextBox1"
        Me.UiTextBox1.ShowText = False
        Me.UiTextBox1.Size = New System.Drawing.Size(198, 29)
        Me.UiTextBox1.Style = Sunny.UI.UIStyle.Custom
        Me.UiTextBox1.TabIndex = 112
        Me.UiTextBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiTextBox1.Watermark = ""
        Me.UiTextBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox2
        '
        Me.UiComboBox2.DataSource = Nothing
        Me.UiComboBox2.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox2.FillColor = System.Drawing.Color.White
        Me.UiComboBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox2.Location = New System.Drawing.Point(115, 99)
        Me.UiComboBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox2.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox2.Name = "UiComboBox2"
        Me.UiComboBox2.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox2.Size = New System.Drawing.Size(198, 29)
        Me.UiComboBox2.Style = Sunny.UI.UIStyle.Custom
        Me.UiComboBox2.TabIndex = 109
        Me.UiComboBox2.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox2.Watermark = ""
        Me.UiComboBox2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiComboBox1
        '
        Me.UiComboBox1.DataSource = Nothing
        Me.UiComboBox1.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.UiComboBox1.FillColor = System.Drawing.Color.White
        Me.UiComboBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiComboBox1.Location = New System.Drawing.Point(115, 52)
        Me.UiComboBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiComboBox1.MinimumSize = New System.Drawing.Size(63, 0)
        Me.UiComboBox1.Name = "UiComboBox1"
        Me.UiComboBox1.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.UiComboBox1.Size = New System.Drawing.Size(198, 29)
        Me.UiComboBox1.Style = Sunny.UI.UIStyle.Custom
        Me.UiComboBox1.TabIndex = 109
        Me.UiComboBox1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiComboBox1.Watermark = ""
        Me.UiComboBox1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel4
        '
        Me.UiLabel4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel4.Location = New System.Drawing.Point(10, 149)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel4.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel4.TabIndex = 108
        Me.UiLabel4.Text = "数据来源"
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel4.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiTextBox0
        '
        Me.UiTextBox0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UiTextBox0.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiTextBox0.Location = New System.Drawing.Point(85, 11)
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
        Me.UiLabel3.Location = New System.Drawing.Point(10, 102)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel3.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel3.TabIndex = 108
        Me.UiLabel3.Text = "数据类型"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel2
        '
        Me.UiLabel2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel2.Location = New System.Drawing.Point(10, 55)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(98, 23)
        Me.UiLabel2.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel2.TabIndex = 108
        Me.UiLabel2.Text = "数据库类型"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UC_DataSet
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.UiTitlePanel1)
        Me.DoubleBuffered = True
        Me.Name = "UC_DataSet"
        Me.Size = New System.Drawing.Size(334, 242)
        Me.UiTitlePanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UiTitlePanel1 As Sunny.UI.UITitlePanel
    Friend WithEvents UiComboBox1 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents UiTextBox0 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox1 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UiLabel3 As Sunny.UI.UILabel
    Private WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Friend WithEvents UiComboBox2 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel4 As Sunny.UI.UILabel
    Private WithEvents uiSymbolButton1 As Sunny.UI.UISymbolButton
End Class
