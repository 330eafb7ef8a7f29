<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_AddDataVar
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
        UiSymbolButton4 = New Sunny.UI.UISymbolButton()
        UiSymbolButton3 = New Sunny.UI.UISymbolButton()
        UiLabel9 = New Sunny.UI.UILabel()
        UiComboBox2 = New Sunny.UI.UIComboBox()
        UiLabel2 = New Sunny.UI.UILabel()
        UiLine1 = New Sunny.UI.UILine()
        txtVarbName = New Sunny.UI.UITextBox()
        txtVarbID = New Sunny.UI.UITextBox()
        UiSymbolButton2 = New Sunny.UI.UISymbolButton()
        UiLabel7 = New Sunny.UI.UILabel()
        txtName = New Sunny.UI.UITextBox()
        SuspendLayout()
        ' 
        ' UiSymbolButton4
        ' 
        UiSymbolButton4.Anchor = AnchorStyles.Bottom
        UiSymbolButton4.Cursor = Cursors.Hand
        UiSymbolButton4.FillColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiSymbolButton4.FillColor2 = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiSymbolButton4.FillHoverColor = Color.FromArgb(CByte(51), CByte(171), CByte(160))
        UiSymbolButton4.FillPressColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        UiSymbolButton4.FillSelectedColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        UiSymbolButton4.Font = New Font("宋体", 10.5F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiSymbolButton4.Location = New Point(236, 205)
        UiSymbolButton4.MinimumSize = New Size(1, 1)
        UiSymbolButton4.Name = "UiSymbolButton4"
        UiSymbolButton4.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiSymbolButton4.RectHoverColor = Color.FromArgb(CByte(51), CByte(171), CByte(160))
        UiSymbolButton4.RectPressColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        UiSymbolButton4.RectSelectedColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        UiSymbolButton4.Size = New Size(97, 35)
        UiSymbolButton4.Style = Sunny.UI.UIStyle.LayuiGreen
        UiSymbolButton4.Symbol = 61579
        UiSymbolButton4.SymbolOffset = New Point(0, 1)
        UiSymbolButton4.SymbolSize = 22
        UiSymbolButton4.TabIndex = 112
        UiSymbolButton4.Text = "取消"
        UiSymbolButton4.TipsFont = New Font("宋体", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiSymbolButton4.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiSymbolButton3
        ' 
        UiSymbolButton3.Anchor = AnchorStyles.Bottom
        UiSymbolButton3.Cursor = Cursors.Hand
        UiSymbolButton3.FillColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiSymbolButton3.FillColor2 = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiSymbolButton3.FillHoverColor = Color.FromArgb(CByte(51), CByte(171), CByte(160))
        UiSymbolButton3.FillPressColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        UiSymbolButton3.FillSelectedColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        UiSymbolButton3.Font = New Font("宋体", 10.5F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiSymbolButton3.Location = New Point(127, 205)
        UiSymbolButton3.MinimumSize = New Size(1, 1)
        UiSymbolButton3.Name = "UiSymbolButton3"
        UiSymbolButton3.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiSymbolButton3.RectHoverColor = Color.FromArgb(CByte(51), CByte(171), CByte(160))
        UiSymbolButton3.RectPressColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        UiSymbolButton3.RectSelectedColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        UiSymbolButton3.Size = New Size(97, 35)
        UiSymbolButton3.Style = Sunny.UI.UIStyle.LayuiGreen
        UiSymbolButton3.SymbolOffset = New Point(0, 1)
        UiSymbolButton3.SymbolSize = 22
        UiSymbolButton3.TabIndex = 113
        UiSymbolButton3.Text = "确定"
        UiSymbolButton3.TipsFont = New Font("宋体", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiSymbolButton3.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiLabel9
        ' 
        UiLabel9.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiLabel9.Location = New Point(13, 145)
        UiLabel9.Name = "UiLabel9"
        UiLabel9.Size = New Size(98, 23)
        UiLabel9.Style = Sunny.UI.UIStyle.LayuiGreen
        UiLabel9.TabIndex = 120
        UiLabel9.Text = "单位"
        UiLabel9.TextAlign = ContentAlignment.MiddleLeft
        UiLabel9.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiComboBox2
        ' 
        UiComboBox2.DataSource = Nothing
        UiComboBox2.FillColor = Color.White
        UiComboBox2.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiComboBox2.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiComboBox2.ItemHoverColor = Color.FromArgb(CByte(204), CByte(234), CByte(232))
        UiComboBox2.ItemRectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiComboBox2.ItemSelectBackColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiComboBox2.ItemSelectForeColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiComboBox2.Location = New Point(115, 142)
        UiComboBox2.Margin = New Padding(4, 5, 4, 5)
        UiComboBox2.MinimumSize = New Size(63, 0)
        UiComboBox2.Name = "UiComboBox2"
        UiComboBox2.Padding = New Padding(0, 0, 30, 2)
        UiComboBox2.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiComboBox2.Size = New Size(287, 29)
        UiComboBox2.Style = Sunny.UI.UIStyle.LayuiGreen
        UiComboBox2.TabIndex = 123
        UiComboBox2.TextAlignment = ContentAlignment.MiddleLeft
        UiComboBox2.Watermark = ""
        UiComboBox2.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiLabel2
        ' 
        UiLabel2.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiLabel2.Location = New Point(13, 59)
        UiLabel2.Name = "UiLabel2"
        UiLabel2.Size = New Size(98, 23)
        UiLabel2.Style = Sunny.UI.UIStyle.LayuiGreen
        UiLabel2.TabIndex = 122
        UiLabel2.Text = "计算量"
        UiLabel2.TextAlign = ContentAlignment.MiddleLeft
        UiLabel2.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiLine1
        ' 
        UiLine1.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        UiLine1.FillColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiLine1.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiLine1.LineColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiLine1.LineDashStyle = Sunny.UI.UILineDashStyle.Solid
        UiLine1.Location = New Point(1, 190)
        UiLine1.Margin = New Padding(0)
        UiLine1.MinimumSize = New Size(1, 1)
        UiLine1.Name = "UiLine1"
        UiLine1.Size = New Size(454, 11)
        UiLine1.Style = Sunny.UI.UIStyle.LayuiGreen
        UiLine1.TabIndex = 126
        UiLine1.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' txtVarbName
        ' 
        txtVarbName.ButtonFillColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        txtVarbName.ButtonFillHoverColor = Color.FromArgb(CByte(51), CByte(171), CByte(160))
        txtVarbName.ButtonFillPressColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        txtVarbName.ButtonRectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        txtVarbName.ButtonRectHoverColor = Color.FromArgb(CByte(51), CByte(171), CByte(160))
        txtVarbName.ButtonRectPressColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        txtVarbName.Cursor = Cursors.IBeam
        txtVarbName.Enabled = False
        txtVarbName.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        txtVarbName.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        txtVarbName.Location = New Point(150, 56)
        txtVarbName.Margin = New Padding(4, 5, 4, 5)
        txtVarbName.MinimumSize = New Size(1, 16)
        txtVarbName.Name = "txtVarbName"
        txtVarbName.RadiusSides = Sunny.UI.UICornerRadiusSides.RightTop Or Sunny.UI.UICornerRadiusSides.RightBottom
        txtVarbName.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        txtVarbName.ScrollBarColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        txtVarbName.ShowText = False
        txtVarbName.Size = New Size(252, 29)
        txtVarbName.Style = Sunny.UI.UIStyle.LayuiGreen
        txtVarbName.TabIndex = 132
        txtVarbName.TextAlignment = ContentAlignment.MiddleLeft
        txtVarbName.Watermark = ""
        txtVarbName.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' txtVarbID
        ' 
        txtVarbID.ButtonFillColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        txtVarbID.ButtonFillHoverColor = Color.FromArgb(CByte(51), CByte(171), CByte(160))
        txtVarbID.ButtonFillPressColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        txtVarbID.ButtonRectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        txtVarbID.ButtonRectHoverColor = Color.FromArgb(CByte(51), CByte(171), CByte(160))
        txtVarbID.ButtonRectPressColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        txtVarbID.Cursor = Cursors.IBeam
        txtVarbID.Enabled = False
        txtVarbID.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        txtVarbID.Font = New Font("宋体", 10.5F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        txtVarbID.Location = New Point(115, 56)
        txtVarbID.Margin = New Padding(4, 5, 4, 5)
        txtVarbID.MinimumSize = New Size(1, 16)
        txtVarbID.Name = "txtVarbID"
        txtVarbID.RadiusSides = Sunny.UI.UICornerRadiusSides.LeftTop Or Sunny.UI.UICornerRadiusSides.LeftBottom
        txtVarbID.ReadOnly = True
        txtVarbID.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        txtVarbID.RectSides = ToolStripStatusLabelBorderSides.Left Or ToolStripStatusLabelBorderSides.Top Or ToolStripStatusLabelBorderSides.Bottom
        txtVarbID.ScrollBarColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        txtVarbID.ShowText = False
        txtVarbID.Size = New Size(36, 29)
        txtVarbID.Style = Sunny.UI.UIStyle.LayuiGreen
        txtVarbID.TabIndex = 133
        txtVarbID.TextAlignment = ContentAlignment.MiddleCenter
        txtVarbID.Watermark = ""
        txtVarbID.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiSymbolButton2
        ' 
        UiSymbolButton2.Cursor = Cursors.Hand
        UiSymbolButton2.FillColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiSymbolButton2.FillColor2 = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiSymbolButton2.FillHoverColor = Color.FromArgb(CByte(51), CByte(171), CByte(160))
        UiSymbolButton2.FillPressColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        UiSymbolButton2.FillSelectedColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        UiSymbolButton2.Font = New Font("宋体", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiSymbolButton2.Location = New Point(406, 56)
        UiSymbolButton2.MinimumSize = New Size(1, 1)
        UiSymbolButton2.Name = "UiSymbolButton2"
        UiSymbolButton2.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiSymbolButton2.RectHoverColor = Color.FromArgb(CByte(51), CByte(171), CByte(160))
        UiSymbolButton2.RectPressColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        UiSymbolButton2.RectSelectedColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        UiSymbolButton2.Size = New Size(37, 29)
        UiSymbolButton2.Style = Sunny.UI.UIStyle.LayuiGreen
        UiSymbolButton2.Symbol = 61761
        UiSymbolButton2.SymbolOffset = New Point(0, 1)
        UiSymbolButton2.SymbolSize = 22
        UiSymbolButton2.TabIndex = 131
        UiSymbolButton2.TipsFont = New Font("宋体", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiSymbolButton2.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiLabel7
        ' 
        UiLabel7.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiLabel7.Location = New Point(13, 102)
        UiLabel7.Name = "UiLabel7"
        UiLabel7.Size = New Size(98, 23)
        UiLabel7.Style = Sunny.UI.UIStyle.LayuiGreen
        UiLabel7.TabIndex = 135
        UiLabel7.Text = "名称"
        UiLabel7.TextAlign = ContentAlignment.MiddleLeft
        UiLabel7.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' txtName
        ' 
        txtName.ButtonFillColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        txtName.ButtonFillHoverColor = Color.FromArgb(CByte(51), CByte(171), CByte(160))
        txtName.ButtonFillPressColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        txtName.ButtonRectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        txtName.ButtonRectHoverColor = Color.FromArgb(CByte(51), CByte(171), CByte(160))
        txtName.ButtonRectPressColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        txtName.Cursor = Cursors.IBeam
        txtName.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        txtName.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        txtName.Location = New Point(115, 99)
        txtName.Margin = New Padding(4, 5, 4, 5)
        txtName.MinimumSize = New Size(1, 16)
        txtName.Name = "txtName"
        txtName.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        txtName.ScrollBarColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        txtName.ShowText = False
        txtName.Size = New Size(287, 29)
        txtName.Style = Sunny.UI.UIStyle.LayuiGreen
        txtName.TabIndex = 134
        txtName.TextAlignment = ContentAlignment.MiddleLeft
        txtName.Watermark = ""
        txtName.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' Frm_AddDataVar
        ' 
        AutoScaleMode = AutoScaleMode.None
        ClientSize = New Size(456, 251)
        ControlBoxFillHoverColor = Color.FromArgb(CByte(51), CByte(171), CByte(160))
        Controls.Add(UiLabel7)
        Controls.Add(txtName)
        Controls.Add(txtVarbName)
        Controls.Add(txtVarbID)
        Controls.Add(UiSymbolButton2)
        Controls.Add(UiLine1)
        Controls.Add(UiComboBox2)
        Controls.Add(UiLabel2)
        Controls.Add(UiLabel9)
        Controls.Add(UiSymbolButton4)
        Controls.Add(UiSymbolButton3)
        Font = New Font("宋体", 10.5F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        MaximizeBox = False
        MinimizeBox = False
        Name = "Frm_AddDataVar"
        RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        Style = Sunny.UI.UIStyle.LayuiGreen
        StyleCustomMode = True
        Text = "增加数据"
        TextAlignment = StringAlignment.Center
        TitleColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        TitleFont = New Font("宋体", 10.5F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        ZoomScaleRect = New Rectangle(15, 15, 800, 450)
        ResumeLayout(False)
    End Sub

    Private WithEvents UiSymbolButton4 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Friend WithEvents UiLabel9 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox2 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Friend WithEvents UiLine1 As Sunny.UI.UILine
    Friend WithEvents txtVarbName As Sunny.UI.UITextBox
    Friend WithEvents txtVarbID As Sunny.UI.UITextBox
    Private WithEvents UiSymbolButton2 As Sunny.UI.UISymbolButton
    Friend WithEvents UiLabel7 As Sunny.UI.UILabel
    Friend WithEvents txtName As Sunny.UI.UITextBox
End Class
