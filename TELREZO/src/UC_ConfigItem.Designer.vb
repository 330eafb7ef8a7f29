<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_ConfigItem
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
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.uiSymbolButton1 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolButton2 = New Sunny.UI.UISymbolButton()
        Me.UiSymbolLabel1 = New Sunny.UI.UISymbolLabel()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.UiLabel7 = New Sunny.UI.UILabel()
        Me.UiLabel10 = New Sunny.UI.UILabel()
        Me.SuspendLayout()
        '
        'UiLabel1
        '
        Me.UiLabel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel1.Location = New System.Drawing.Point(43, 6)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(217, 24)
        Me.UiLabel1.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel1.TabIndex = 113
        Me.UiLabel1.Text = "自定义按钮型设置1"
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel2
        '
        Me.UiLabel2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel2.Location = New System.Drawing.Point(266, 10)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(96, 17)
        Me.UiLabel2.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel2.TabIndex = 113
        Me.UiLabel2.Text = "0"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiLabel2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'uiSymbolButton1
        '
        Me.uiSymbolButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uiSymbolButton1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.uiSymbolButton1.Location = New System.Drawing.Point(752, 5)
        Me.uiSymbolButton1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.uiSymbolButton1.Name = "uiSymbolButton1"
        Me.uiSymbolButton1.Padding = New System.Windows.Forms.Padding(35, 10, 0, 0)
        Me.uiSymbolButton1.Size = New System.Drawing.Size(79, 27)
        Me.uiSymbolButton1.Style = Sunny.UI.UIStyle.Custom
        Me.uiSymbolButton1.Symbol = 261508
        Me.uiSymbolButton1.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.uiSymbolButton1.SymbolSize = 22
        Me.uiSymbolButton1.TabIndex = 119
        Me.uiSymbolButton1.Text = "编辑"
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
        Me.UiSymbolButton2.Location = New System.Drawing.Point(837, 5)
        Me.UiSymbolButton2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton2.Name = "UiSymbolButton2"
        Me.UiSymbolButton2.RectColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.UiSymbolButton2.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.UiSymbolButton2.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UiSymbolButton2.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UiSymbolButton2.Size = New System.Drawing.Size(79, 27)
        Me.UiSymbolButton2.Style = Sunny.UI.UIStyle.Red
        Me.UiSymbolButton2.StyleCustomMode = True
        Me.UiSymbolButton2.Symbol = 61453
        Me.UiSymbolButton2.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton2.SymbolSize = 22
        Me.UiSymbolButton2.TabIndex = 120
        Me.UiSymbolButton2.Text = "删除"
        Me.UiSymbolButton2.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiSymbolLabel1
        '
        Me.UiSymbolLabel1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolLabel1.Location = New System.Drawing.Point(3, 3)
        Me.UiSymbolLabel1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolLabel1.Name = "UiSymbolLabel1"
        Me.UiSymbolLabel1.Padding = New System.Windows.Forms.Padding(28, 0, 0, 0)
        Me.UiSymbolLabel1.Size = New System.Drawing.Size(32, 31)
        Me.UiSymbolLabel1.Symbol = 53
        Me.UiSymbolLabel1.SymbolColor = System.Drawing.Color.Blue
        Me.UiSymbolLabel1.TabIndex = 121
        Me.UiSymbolLabel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel3
        '
        Me.UiLabel3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel3.Location = New System.Drawing.Point(368, 9)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(97, 18)
        Me.UiLabel3.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel3.TabIndex = 113
        Me.UiLabel3.Text = "-1"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiLabel3.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel5
        '
        Me.UiLabel5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel5.Location = New System.Drawing.Point(589, 9)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Size = New System.Drawing.Size(71, 18)
        Me.UiLabel5.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel5.TabIndex = 113
        Me.UiLabel5.Text = "1"
        Me.UiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiLabel5.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel7
        '
        Me.UiLabel7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel7.Location = New System.Drawing.Point(666, 9)
        Me.UiLabel7.Name = "UiLabel7"
        Me.UiLabel7.Size = New System.Drawing.Size(78, 18)
        Me.UiLabel7.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel7.TabIndex = 113
        Me.UiLabel7.Text = "0"
        Me.UiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiLabel7.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UiLabel10
        '
        Me.UiLabel10.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiLabel10.Location = New System.Drawing.Point(471, 9)
        Me.UiLabel10.Name = "UiLabel10"
        Me.UiLabel10.Size = New System.Drawing.Size(110, 18)
        Me.UiLabel10.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel10.TabIndex = 113
        Me.UiLabel10.Text = "-1"
        Me.UiLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UiLabel10.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'UC_ConfigItem
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.UiSymbolLabel1)
        Me.Controls.Add(Me.UiSymbolButton2)
        Me.Controls.Add(Me.uiSymbolButton1)
        Me.Controls.Add(Me.UiLabel7)
        Me.Controls.Add(Me.UiLabel5)
        Me.Controls.Add(Me.UiLabel10)
        Me.Controls.Add(Me.UiLabel3)
        Me.Controls.Add(Me.UiLabel2)
        Me.Controls.Add(Me.UiLabel1)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "UC_ConfigItem"
        Me.Size = New System.Drawing.Size(918, 37)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Private WithEvents uiSymbolButton1 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton2 As Sunny.UI.UISymbolButton
    Friend WithEvents UiSymbolLabel1 As Sunny.UI.UISymbolLabel
    Friend WithEvents UiLabel3 As Sunny.UI.UILabel
    Friend WithEvents UiLabel5 As Sunny.UI.UILabel
    Friend WithEvents UiLabel7 As Sunny.UI.UILabel
    Friend WithEvents UiLabel10 As Sunny.UI.UILabel
End Class
