<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_VarConstConfigSel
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtVarbName = New Sunny.UI.UITextBox()
        Me.txtVarbID = New Sunny.UI.UITextBox()
        Me.UiSymbolButton2 = New Sunny.UI.UISymbolButton()
        Me.cbo_ConfigValue = New System.Windows.Forms.ComboBox()
        Me.cbo_VarbValue = New System.Windows.Forms.ComboBox()
        Me.Cbo_ValueType = New System.Windows.Forms.ComboBox()
        Me.pnlComputation = New System.Windows.Forms.Panel()
        Me.pnlComputation.SuspendLayout()
        Me.SuspendLayout()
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
        Me.txtVarbName.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.txtVarbName.Location = New System.Drawing.Point(37, 1)
        Me.txtVarbName.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtVarbName.MinimumSize = New System.Drawing.Size(1, 16)
        Me.txtVarbName.Name = "txtVarbName"
        Me.txtVarbName.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.RightTop Or Sunny.UI.UICornerRadiusSides.RightBottom), Sunny.UI.UICornerRadiusSides)
        Me.txtVarbName.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.txtVarbName.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.txtVarbName.ShowText = False
        Me.txtVarbName.Size = New System.Drawing.Size(198, 23)
        Me.txtVarbName.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.txtVarbName.TabIndex = 134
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
        Me.txtVarbID.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.txtVarbID.Location = New System.Drawing.Point(2, 1)
        Me.txtVarbID.Margin = New System.Windows.Forms.Padding(0)
        Me.txtVarbID.MinimumSize = New System.Drawing.Size(1, 16)
        Me.txtVarbID.Name = "txtVarbID"
        Me.txtVarbID.RadiusSides = CType((Sunny.UI.UICornerRadiusSides.LeftTop Or Sunny.UI.UICornerRadiusSides.LeftBottom), Sunny.UI.UICornerRadiusSides)
        Me.txtVarbID.ReadOnly = True
        Me.txtVarbID.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.txtVarbID.RectSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Top Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Left), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.txtVarbID.ScrollBarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.txtVarbID.ShowText = False
        Me.txtVarbID.Size = New System.Drawing.Size(36, 23)
        Me.txtVarbID.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.txtVarbID.TabIndex = 135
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
        Me.UiSymbolButton2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.UiSymbolButton2.Location = New System.Drawing.Point(237, 1)
        Me.UiSymbolButton2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiSymbolButton2.Name = "UiSymbolButton2"
        Me.UiSymbolButton2.RectColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.UiSymbolButton2.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.UiSymbolButton2.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton2.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.UiSymbolButton2.Size = New System.Drawing.Size(37, 23)
        Me.UiSymbolButton2.Style = Sunny.UI.UIStyle.LayuiGreen
        Me.UiSymbolButton2.Symbol = 61761
        Me.UiSymbolButton2.SymbolOffset = New System.Drawing.Point(0, 1)
        Me.UiSymbolButton2.SymbolSize = 22
        Me.UiSymbolButton2.TabIndex = 136
        Me.UiSymbolButton2.TipsFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UiSymbolButton2.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'cbo_ConfigValue
        '
        Me.cbo_ConfigValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_ConfigValue.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.cbo_ConfigValue.FormattingEnabled = True
        Me.cbo_ConfigValue.Location = New System.Drawing.Point(139, 1)
        Me.cbo_ConfigValue.MaxDropDownItems = 25
        Me.cbo_ConfigValue.Name = "cbo_ConfigValue"
        Me.cbo_ConfigValue.Size = New System.Drawing.Size(234, 22)
        Me.cbo_ConfigValue.TabIndex = 131
        '
        'cbo_VarbValue
        '
        Me.cbo_VarbValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_VarbValue.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.cbo_VarbValue.FormattingEnabled = True
        Me.cbo_VarbValue.Location = New System.Drawing.Point(139, 1)
        Me.cbo_VarbValue.MaxDropDownItems = 25
        Me.cbo_VarbValue.Name = "cbo_VarbValue"
        Me.cbo_VarbValue.Size = New System.Drawing.Size(234, 22)
        Me.cbo_VarbValue.TabIndex = 132
        '
        'Cbo_ValueType
        '
        Me.Cbo_ValueType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbo_ValueType.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Cbo_ValueType.FormattingEnabled = True
        Me.Cbo_ValueType.Location = New System.Drawing.Point(1, 2)
        Me.Cbo_ValueType.MaxDropDownItems = 25
        Me.Cbo_ValueType.Name = "Cbo_ValueType"
        Me.Cbo_ValueType.Size = New System.Drawing.Size(133, 22)
        Me.Cbo_ValueType.TabIndex = 138
        '
        'pnlComputation
        '
        Me.pnlComputation.Controls.Add(Me.txtVarbName)
        Me.pnlComputation.Controls.Add(Me.txtVarbID)
        Me.pnlComputation.Controls.Add(Me.UiSymbolButton2)
        Me.pnlComputation.Location = New System.Drawing.Point(137, 0)
        Me.pnlComputation.Name = "pnlComputation"
        Me.pnlComputation.Size = New System.Drawing.Size(277, 25)
        Me.pnlComputation.TabIndex = 137
        '
        'UC_VarConstConfigSel
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.Cbo_ValueType)
        Me.Controls.Add(Me.pnlComputation)
        Me.Controls.Add(Me.cbo_ConfigValue)
        Me.Controls.Add(Me.cbo_VarbValue)
        Me.Name = "UC_VarConstConfigSel"
        Me.Size = New System.Drawing.Size(417, 26)
        Me.pnlComputation.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtVarbName As Sunny.UI.UITextBox
    Friend WithEvents txtVarbID As Sunny.UI.UITextBox
    Private WithEvents UiSymbolButton2 As Sunny.UI.UISymbolButton
    Friend WithEvents cbo_ConfigValue As ComboBox
    Friend WithEvents cbo_VarbValue As ComboBox
    Friend WithEvents Cbo_ValueType As ComboBox
    Friend WithEvents pnlComputation As Panel
End Class
