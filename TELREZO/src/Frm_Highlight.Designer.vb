<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Highlight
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
        UiSymbolButton3 = New Sunny.UI.UISymbolButton()
        UiSymbolButton4 = New Sunny.UI.UISymbolButton()
        UiTitlePanel1 = New Sunny.UI.UITitlePanel()
        Panel1 = New Panel()
        UiLabel3 = New Sunny.UI.UILabel()
        UiLabel4 = New Sunny.UI.UILabel()
        UiIntegerUpDown2 = New Sunny.UI.UIIntegerUpDown()
        UiIntegerUpDown1 = New Sunny.UI.UIIntegerUpDown()
        UiLabel5 = New Sunny.UI.UILabel()
        UiComboBox1 = New Sunny.UI.UIComboBox()
        UiSwitch1 = New Sunny.UI.UISwitch()
        UiTitlePanel2 = New Sunny.UI.UITitlePanel()
        Panel2 = New Panel()
        UiLabel8 = New Sunny.UI.UILabel()
        UiLabel9 = New Sunny.UI.UILabel()
        UiIntegerUpDown3 = New Sunny.UI.UIIntegerUpDown()
        UiIntegerUpDown4 = New Sunny.UI.UIIntegerUpDown()
        UiLabel10 = New Sunny.UI.UILabel()
        UiComboBox4 = New Sunny.UI.UIComboBox()
        UiSwitch2 = New Sunny.UI.UISwitch()
        UiTitlePanel3 = New Sunny.UI.UITitlePanel()
        Panel3 = New Panel()
        UiLabel13 = New Sunny.UI.UILabel()
        UiLabel14 = New Sunny.UI.UILabel()
        UiIntegerUpDown5 = New Sunny.UI.UIIntegerUpDown()
        UiIntegerUpDown6 = New Sunny.UI.UIIntegerUpDown()
        UiLabel15 = New Sunny.UI.UILabel()
        UiComboBox6 = New Sunny.UI.UIComboBox()
        UiSwitch3 = New Sunny.UI.UISwitch()
        UiTitlePanel4 = New Sunny.UI.UITitlePanel()
        Panel4 = New Panel()
        UiLabel18 = New Sunny.UI.UILabel()
        UiLabel19 = New Sunny.UI.UILabel()
        UiIntegerUpDown7 = New Sunny.UI.UIIntegerUpDown()
        UiIntegerUpDown8 = New Sunny.UI.UIIntegerUpDown()
        UiLabel20 = New Sunny.UI.UILabel()
        UiComboBox8 = New Sunny.UI.UIComboBox()
        UiSwitch4 = New Sunny.UI.UISwitch()
        Me.UiTitlePanel1.SuspendLayout()
        Panel1.SuspendLayout()
        Me.UiTitlePanel2.SuspendLayout()
        Panel2.SuspendLayout()
        Me.UiTitlePanel3.SuspendLayout()
        Panel3.SuspendLayout()
        Me.UiTitlePanel4.SuspendLayout()
        Panel4.SuspendLayout()
        Me.SuspendLayout()
        ' 
        ' UiSymbolButton3
        ' 
        UiSymbolButton3.Cursor = Cursors.Hand
        UiSymbolButton3.FillColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiSymbolButton3.FillColor2 = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiSymbolButton3.FillHoverColor = Color.FromArgb(CByte(51), CByte(171), CByte(160))
        UiSymbolButton3.FillPressColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        UiSymbolButton3.FillSelectedColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        UiSymbolButton3.Font = New Font("宋体", 10.5F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiSymbolButton3.Location = New Point(355, 502)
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
        UiSymbolButton3.TabIndex = 81
        UiSymbolButton3.Text = "确定"
        UiSymbolButton3.TipsFont = New Font("宋体", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiSymbolButton3.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiSymbolButton4
        ' 
        UiSymbolButton4.Cursor = Cursors.Hand
        UiSymbolButton4.FillColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiSymbolButton4.FillColor2 = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiSymbolButton4.FillHoverColor = Color.FromArgb(CByte(51), CByte(171), CByte(160))
        UiSymbolButton4.FillPressColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        UiSymbolButton4.FillSelectedColor = Color.FromArgb(CByte(0), CByte(120), CByte(109))
        UiSymbolButton4.Font = New Font("宋体", 10.5F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiSymbolButton4.Location = New Point(460, 502)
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
        UiSymbolButton4.TabIndex = 81
        UiSymbolButton4.Text = "取消"
        UiSymbolButton4.TipsFont = New Font("宋体", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiSymbolButton4.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiTitlePanel1
        ' 
        UiTitlePanel1.Controls.Add(Panel1)
        UiTitlePanel1.Controls.Add(UiSwitch1)
        UiTitlePanel1.FillColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiTitlePanel1.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiTitlePanel1.Font = New Font("宋体", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(134))
        UiTitlePanel1.Location = New Point(10, 52)
        UiTitlePanel1.Margin = New Padding(4, 5, 4, 5)
        UiTitlePanel1.MinimumSize = New Size(1, 1)
        UiTitlePanel1.Name = "UiTitlePanel1"
        UiTitlePanel1.Padding = New Padding(0, 35, 0, 0)
        UiTitlePanel1.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiTitlePanel1.ShowText = False
        UiTitlePanel1.Size = New Size(442, 209)
        UiTitlePanel1.Style = Sunny.UI.UIStyle.LayuiGreen
        UiTitlePanel1.TabIndex = 82
        UiTitlePanel1.Text = "表头1"
        UiTitlePanel1.TextAlignment = ContentAlignment.MiddleCenter
        UiTitlePanel1.TitleColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiTitlePanel1.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' Panel1
        ' 
        Panel1.Controls.Add(UiLabel3)
        Panel1.Controls.Add(UiLabel4)
        Panel1.Controls.Add(UiIntegerUpDown2)
        Panel1.Controls.Add(UiIntegerUpDown1)
        Panel1.Controls.Add(UiLabel5)
        Panel1.Controls.Add(UiComboBox1)
        Panel1.Location = New Point(3, 77)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(436, 125)
        Panel1.TabIndex = 136
        ' 
        ' UiLabel3
        ' 
        UiLabel3.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiLabel3.Location = New Point(17, 47)
        UiLabel3.Name = "UiLabel3"
        UiLabel3.Size = New Size(98, 23)
        UiLabel3.Style = Sunny.UI.UIStyle.LayuiGreen
        UiLabel3.TabIndex = 127
        UiLabel3.Text = "最大值"
        UiLabel3.TextAlign = ContentAlignment.MiddleLeft
        UiLabel3.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiLabel4
        ' 
        UiLabel4.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiLabel4.Location = New Point(17, 86)
        UiLabel4.Name = "UiLabel4"
        UiLabel4.Size = New Size(98, 23)
        UiLabel4.Style = Sunny.UI.UIStyle.LayuiGreen
        UiLabel4.TabIndex = 126
        UiLabel4.Text = "最小值"
        UiLabel4.TextAlign = ContentAlignment.MiddleLeft
        UiLabel4.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiIntegerUpDown2
        ' 
        UiIntegerUpDown2.FillColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiIntegerUpDown2.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiIntegerUpDown2.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiIntegerUpDown2.HasMaximum = True
        UiIntegerUpDown2.HasMinimum = True
        UiIntegerUpDown2.Location = New Point(121, 83)
        UiIntegerUpDown2.Margin = New Padding(4, 5, 4, 5)
        UiIntegerUpDown2.Maximum = 99999999
        UiIntegerUpDown2.MaximumEnabled = True
        UiIntegerUpDown2.Minimum = -9999999
        UiIntegerUpDown2.MinimumEnabled = True
        UiIntegerUpDown2.MinimumSize = New Size(100, 0)
        UiIntegerUpDown2.Name = "UiIntegerUpDown2"
        UiIntegerUpDown2.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiIntegerUpDown2.ShowText = False
        UiIntegerUpDown2.Size = New Size(200, 29)
        UiIntegerUpDown2.Style = Sunny.UI.UIStyle.LayuiGreen
        UiIntegerUpDown2.TabIndex = 131
        UiIntegerUpDown2.Text = "UiIntegerUpDown1"
        UiIntegerUpDown2.TextAlignment = ContentAlignment.MiddleCenter
        UiIntegerUpDown2.Value = 1
        UiIntegerUpDown2.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiIntegerUpDown1
        ' 
        UiIntegerUpDown1.FillColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiIntegerUpDown1.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiIntegerUpDown1.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiIntegerUpDown1.HasMaximum = True
        UiIntegerUpDown1.HasMinimum = True
        UiIntegerUpDown1.Location = New Point(121, 44)
        UiIntegerUpDown1.Margin = New Padding(4, 5, 4, 5)
        UiIntegerUpDown1.Maximum = 99999999
        UiIntegerUpDown1.MaximumEnabled = True
        UiIntegerUpDown1.Minimum = -9999999
        UiIntegerUpDown1.MinimumEnabled = True
        UiIntegerUpDown1.MinimumSize = New Size(100, 0)
        UiIntegerUpDown1.Name = "UiIntegerUpDown1"
        UiIntegerUpDown1.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiIntegerUpDown1.ShowText = False
        UiIntegerUpDown1.Size = New Size(200, 29)
        UiIntegerUpDown1.Style = Sunny.UI.UIStyle.LayuiGreen
        UiIntegerUpDown1.TabIndex = 132
        UiIntegerUpDown1.Text = "UiIntegerUpDown1"
        UiIntegerUpDown1.TextAlignment = ContentAlignment.MiddleCenter
        UiIntegerUpDown1.Value = 1
        UiIntegerUpDown1.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiLabel5
        ' 
        UiLabel5.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiLabel5.Location = New Point(17, 8)
        UiLabel5.Name = "UiLabel5"
        UiLabel5.Size = New Size(98, 23)
        UiLabel5.Style = Sunny.UI.UIStyle.LayuiGreen
        UiLabel5.TabIndex = 134
        UiLabel5.Text = "数据来源"
        UiLabel5.TextAlign = ContentAlignment.MiddleLeft
        UiLabel5.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiComboBox1
        ' 
        UiComboBox1.DataSource = Nothing
        UiComboBox1.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        UiComboBox1.FillColor = Color.White
        UiComboBox1.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiComboBox1.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiComboBox1.ItemHoverColor = Color.FromArgb(CByte(204), CByte(234), CByte(232))
        UiComboBox1.ItemRectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiComboBox1.ItemSelectBackColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiComboBox1.ItemSelectForeColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiComboBox1.Location = New Point(121, 5)
        UiComboBox1.Margin = New Padding(4, 5, 4, 5)
        UiComboBox1.MinimumSize = New Size(63, 0)
        UiComboBox1.Name = "UiComboBox1"
        UiComboBox1.Padding = New Padding(0, 0, 30, 2)
        UiComboBox1.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiComboBox1.Size = New Size(302, 29)
        UiComboBox1.Style = Sunny.UI.UIStyle.LayuiGreen
        UiComboBox1.TabIndex = 135
        UiComboBox1.TextAlignment = ContentAlignment.MiddleLeft
        UiComboBox1.Watermark = ""
        UiComboBox1.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiSwitch1
        ' 
        UiSwitch1.Active = True
        UiSwitch1.BackColor = Color.Transparent
        UiSwitch1.Font = New Font("宋体", 10.5F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiSwitch1.Location = New Point(191, 43)
        UiSwitch1.MinimumSize = New Size(1, 1)
        UiSwitch1.Name = "UiSwitch1"
        UiSwitch1.Size = New Size(60, 27)
        UiSwitch1.StyleCustomMode = True
        UiSwitch1.TabIndex = 105
        UiSwitch1.Text = "UiSwitch1"
        UiSwitch1.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiTitlePanel2
        ' 
        UiTitlePanel2.Controls.Add(Panel2)
        UiTitlePanel2.Controls.Add(UiSwitch2)
        UiTitlePanel2.FillColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiTitlePanel2.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiTitlePanel2.Font = New Font("宋体", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(134))
        UiTitlePanel2.Location = New Point(460, 52)
        UiTitlePanel2.Margin = New Padding(4, 5, 4, 5)
        UiTitlePanel2.MinimumSize = New Size(1, 1)
        UiTitlePanel2.Name = "UiTitlePanel2"
        UiTitlePanel2.Padding = New Padding(0, 35, 0, 0)
        UiTitlePanel2.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiTitlePanel2.ShowText = False
        UiTitlePanel2.Size = New Size(442, 209)
        UiTitlePanel2.Style = Sunny.UI.UIStyle.LayuiGreen
        UiTitlePanel2.TabIndex = 82
        UiTitlePanel2.Text = "表头2"
        UiTitlePanel2.TextAlignment = ContentAlignment.MiddleCenter
        UiTitlePanel2.TitleColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiTitlePanel2.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' Panel2
        ' 
        Panel2.Controls.Add(UiLabel8)
        Panel2.Controls.Add(UiLabel9)
        Panel2.Controls.Add(UiIntegerUpDown3)
        Panel2.Controls.Add(UiIntegerUpDown4)
        Panel2.Controls.Add(UiLabel10)
        Panel2.Controls.Add(UiComboBox4)
        Panel2.Location = New Point(3, 77)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(436, 125)
        Panel2.TabIndex = 136
        ' 
        ' UiLabel8
        ' 
        UiLabel8.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiLabel8.Location = New Point(17, 47)
        UiLabel8.Name = "UiLabel8"
        UiLabel8.Size = New Size(98, 23)
        UiLabel8.Style = Sunny.UI.UIStyle.LayuiGreen
        UiLabel8.TabIndex = 127
        UiLabel8.Text = "最大值"
        UiLabel8.TextAlign = ContentAlignment.MiddleLeft
        UiLabel8.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiLabel9
        ' 
        UiLabel9.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiLabel9.Location = New Point(17, 86)
        UiLabel9.Name = "UiLabel9"
        UiLabel9.Size = New Size(98, 23)
        UiLabel9.Style = Sunny.UI.UIStyle.LayuiGreen
        UiLabel9.TabIndex = 126
        UiLabel9.Text = "最小值"
        UiLabel9.TextAlign = ContentAlignment.MiddleLeft
        UiLabel9.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiIntegerUpDown3
        ' 
        UiIntegerUpDown3.FillColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiIntegerUpDown3.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiIntegerUpDown3.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiIntegerUpDown3.HasMaximum = True
        UiIntegerUpDown3.HasMinimum = True
        UiIntegerUpDown3.Location = New Point(121, 83)
        UiIntegerUpDown3.Margin = New Padding(4, 5, 4, 5)
        UiIntegerUpDown3.Maximum = 99999999
        UiIntegerUpDown3.MaximumEnabled = True
        UiIntegerUpDown3.Minimum = -9999999
        UiIntegerUpDown3.MinimumEnabled = True
        UiIntegerUpDown3.MinimumSize = New Size(100, 0)
        UiIntegerUpDown3.Name = "UiIntegerUpDown3"
        UiIntegerUpDown3.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiIntegerUpDown3.ShowText = False
        UiIntegerUpDown3.Size = New Size(200, 29)
        UiIntegerUpDown3.Style = Sunny.UI.UIStyle.LayuiGreen
        UiIntegerUpDown3.TabIndex = 131
        UiIntegerUpDown3.Text = "UiIntegerUpDown1"
        UiIntegerUpDown3.TextAlignment = ContentAlignment.MiddleCenter
        UiIntegerUpDown3.Value = 1
        UiIntegerUpDown3.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiIntegerUpDown4
        ' 
        UiIntegerUpDown4.FillColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiIntegerUpDown4.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiIntegerUpDown4.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiIntegerUpDown4.HasMaximum = True
        UiIntegerUpDown4.HasMinimum = True
        UiIntegerUpDown4.Location = New Point(121, 44)
        UiIntegerUpDown4.Margin = New Padding(4, 5, 4, 5)
        UiIntegerUpDown4.Maximum = 99999999
        UiIntegerUpDown4.MaximumEnabled = True
        UiIntegerUpDown4.Minimum = -9999999
        UiIntegerUpDown4.MinimumEnabled = True
        UiIntegerUpDown4.MinimumSize = New Size(100, 0)
        UiIntegerUpDown4.Name = "UiIntegerUpDown4"
        UiIntegerUpDown4.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiIntegerUpDown4.ShowText = False
        UiIntegerUpDown4.Size = New Size(200, 29)
        UiIntegerUpDown4.Style = Sunny.UI.UIStyle.LayuiGreen
        UiIntegerUpDown4.TabIndex = 132
        UiIntegerUpDown4.Text = "UiIntegerUpDown1"
        UiIntegerUpDown4.TextAlignment = ContentAlignment.MiddleCenter
        UiIntegerUpDown4.Value = 1
        UiIntegerUpDown4.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiLabel10
        ' 
        UiLabel10.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiLabel10.Location = New Point(17, 8)
        UiLabel10.Name = "UiLabel10"
        UiLabel10.Size = New Size(98, 23)
        UiLabel10.Style = Sunny.UI.UIStyle.LayuiGreen
        UiLabel10.TabIndex = 134
        UiLabel10.Text = "数据来源"
        UiLabel10.TextAlign = ContentAlignment.MiddleLeft
        UiLabel10.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiComboBox4
        ' 
        UiComboBox4.DataSource = Nothing
        UiComboBox4.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        UiComboBox4.FillColor = Color.White
        UiComboBox4.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiComboBox4.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiComboBox4.ItemHoverColor = Color.FromArgb(CByte(204), CByte(234), CByte(232))
        UiComboBox4.ItemRectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiComboBox4.ItemSelectBackColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiComboBox4.ItemSelectForeColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiComboBox4.Location = New Point(121, 5)
        UiComboBox4.Margin = New Padding(4, 5, 4, 5)
        UiComboBox4.MinimumSize = New Size(63, 0)
        UiComboBox4.Name = "UiComboBox4"
        UiComboBox4.Padding = New Padding(0, 0, 30, 2)
        UiComboBox4.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiComboBox4.Size = New Size(302, 29)
        UiComboBox4.Style = Sunny.UI.UIStyle.LayuiGreen
        UiComboBox4.TabIndex = 135
        UiComboBox4.TextAlignment = ContentAlignment.MiddleLeft
        UiComboBox4.Watermark = ""
        UiComboBox4.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiSwitch2
        ' 
        UiSwitch2.Active = True
        UiSwitch2.BackColor = Color.Transparent
        UiSwitch2.Font = New Font("宋体", 10.5F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiSwitch2.Location = New Point(191, 43)
        UiSwitch2.MinimumSize = New Size(1, 1)
        UiSwitch2.Name = "UiSwitch2"
        UiSwitch2.Size = New Size(60, 27)
        UiSwitch2.StyleCustomMode = True
        UiSwitch2.TabIndex = 105
        UiSwitch2.Text = "UiSwitch1"
        UiSwitch2.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiTitlePanel3
        ' 
        UiTitlePanel3.Controls.Add(Panel3)
        UiTitlePanel3.Controls.Add(UiSwitch3)
        UiTitlePanel3.FillColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiTitlePanel3.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiTitlePanel3.Font = New Font("宋体", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(134))
        UiTitlePanel3.Location = New Point(10, 276)
        UiTitlePanel3.Margin = New Padding(4, 5, 4, 5)
        UiTitlePanel3.MinimumSize = New Size(1, 1)
        UiTitlePanel3.Name = "UiTitlePanel3"
        UiTitlePanel3.Padding = New Padding(0, 35, 0, 0)
        UiTitlePanel3.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiTitlePanel3.ShowText = False
        UiTitlePanel3.Size = New Size(442, 209)
        UiTitlePanel3.Style = Sunny.UI.UIStyle.LayuiGreen
        UiTitlePanel3.TabIndex = 82
        UiTitlePanel3.Text = "表头3"
        UiTitlePanel3.TextAlignment = ContentAlignment.MiddleCenter
        UiTitlePanel3.TitleColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiTitlePanel3.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' Panel3
        ' 
        Panel3.Controls.Add(UiLabel13)
        Panel3.Controls.Add(UiLabel14)
        Panel3.Controls.Add(UiIntegerUpDown5)
        Panel3.Controls.Add(UiIntegerUpDown6)
        Panel3.Controls.Add(UiLabel15)
        Panel3.Controls.Add(UiComboBox6)
        Panel3.Location = New Point(3, 77)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(436, 129)
        Panel3.TabIndex = 136
        ' 
        ' UiLabel13
        ' 
        UiLabel13.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiLabel13.Location = New Point(17, 48)
        UiLabel13.Name = "UiLabel13"
        UiLabel13.Size = New Size(98, 23)
        UiLabel13.Style = Sunny.UI.UIStyle.LayuiGreen
        UiLabel13.TabIndex = 127
        UiLabel13.Text = "最大值"
        UiLabel13.TextAlign = ContentAlignment.MiddleLeft
        UiLabel13.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiLabel14
        ' 
        UiLabel14.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiLabel14.Location = New Point(17, 88)
        UiLabel14.Name = "UiLabel14"
        UiLabel14.Size = New Size(98, 23)
        UiLabel14.Style = Sunny.UI.UIStyle.LayuiGreen
        UiLabel14.TabIndex = 126
        UiLabel14.Text = "最小值"
        UiLabel14.TextAlign = ContentAlignment.MiddleLeft
        UiLabel14.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiIntegerUpDown5
        ' 
        UiIntegerUpDown5.FillColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiIntegerUpDown5.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiIntegerUpDown5.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiIntegerUpDown5.HasMaximum = True
        UiIntegerUpDown5.HasMinimum = True
        UiIntegerUpDown5.Location = New Point(121, 85)
        UiIntegerUpDown5.Margin = New Padding(4, 5, 4, 5)
        UiIntegerUpDown5.Maximum = 99999999
        UiIntegerUpDown5.MaximumEnabled = True
        UiIntegerUpDown5.Minimum = -9999999
        UiIntegerUpDown5.MinimumEnabled = True
        UiIntegerUpDown5.MinimumSize = New Size(100, 0)
        UiIntegerUpDown5.Name = "UiIntegerUpDown5"
        UiIntegerUpDown5.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiIntegerUpDown5.ShowText = False
        UiIntegerUpDown5.Size = New Size(200, 29)
        UiIntegerUpDown5.Style = Sunny.UI.UIStyle.LayuiGreen
        UiIntegerUpDown5.TabIndex = 131
        UiIntegerUpDown5.Text = "UiIntegerUpDown1"
        UiIntegerUpDown5.TextAlignment = ContentAlignment.MiddleCenter
        UiIntegerUpDown5.Value = 1
        UiIntegerUpDown5.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiIntegerUpDown6
        ' 
        UiIntegerUpDown6.FillColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiIntegerUpDown6.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiIntegerUpDown6.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiIntegerUpDown6.HasMaximum = True
        UiIntegerUpDown6.HasMinimum = True
        UiIntegerUpDown6.Location = New Point(121, 45)
        UiIntegerUpDown6.Margin = New Padding(4, 5, 4, 5)
        UiIntegerUpDown6.Maximum = 99999999
        UiIntegerUpDown6.MaximumEnabled = True
        UiIntegerUpDown6.Minimum = -9999999
        UiIntegerUpDown6.MinimumEnabled = True
        UiIntegerUpDown6.MinimumSize = New Size(100, 0)
        UiIntegerUpDown6.Name = "UiIntegerUpDown6"
        UiIntegerUpDown6.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiIntegerUpDown6.ShowText = False
        UiIntegerUpDown6.Size = New Size(200, 29)
        UiIntegerUpDown6.Style = Sunny.UI.UIStyle.LayuiGreen
        UiIntegerUpDown6.TabIndex = 132
        UiIntegerUpDown6.Text = "UiIntegerUpDown1"
        UiIntegerUpDown6.TextAlignment = ContentAlignment.MiddleCenter
        UiIntegerUpDown6.Value = 1
        UiIntegerUpDown6.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiLabel15
        ' 
        UiLabel15.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiLabel15.Location = New Point(17, 8)
        UiLabel15.Name = "UiLabel15"
        UiLabel15.Size = New Size(98, 23)
        UiLabel15.Style = Sunny.UI.UIStyle.LayuiGreen
        UiLabel15.TabIndex = 134
        UiLabel15.Text = "数据来源"
        UiLabel15.TextAlign = ContentAlignment.MiddleLeft
        UiLabel15.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiComboBox6
        ' 
        UiComboBox6.DataSource = Nothing
        UiComboBox6.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        UiComboBox6.FillColor = Color.White
        UiComboBox6.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiComboBox6.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiComboBox6.ItemHoverColor = Color.FromArgb(CByte(204), CByte(234), CByte(232))
        UiComboBox6.ItemRectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiComboBox6.ItemSelectBackColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiComboBox6.ItemSelectForeColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiComboBox6.Location = New Point(121, 5)
        UiComboBox6.Margin = New Padding(4, 5, 4, 5)
        UiComboBox6.MinimumSize = New Size(63, 0)
        UiComboBox6.Name = "UiComboBox6"
        UiComboBox6.Padding = New Padding(0, 0, 30, 2)
        UiComboBox6.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiComboBox6.Size = New Size(302, 29)
        UiComboBox6.Style = Sunny.UI.UIStyle.LayuiGreen
        UiComboBox6.TabIndex = 135
        UiComboBox6.TextAlignment = ContentAlignment.MiddleLeft
        UiComboBox6.Watermark = ""
        UiComboBox6.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiSwitch3
        ' 
        UiSwitch3.Active = True
        UiSwitch3.BackColor = Color.Transparent
        UiSwitch3.Font = New Font("宋体", 10.5F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiSwitch3.Location = New Point(191, 43)
        UiSwitch3.MinimumSize = New Size(1, 1)
        UiSwitch3.Name = "UiSwitch3"
        UiSwitch3.Size = New Size(60, 27)
        UiSwitch3.StyleCustomMode = True
        UiSwitch3.TabIndex = 105
        UiSwitch3.Text = "UiSwitch1"
        UiSwitch3.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiTitlePanel4
        ' 
        UiTitlePanel4.Controls.Add(Panel4)
        UiTitlePanel4.Controls.Add(UiSwitch4)
        UiTitlePanel4.FillColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiTitlePanel4.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiTitlePanel4.Font = New Font("宋体", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(134))
        UiTitlePanel4.Location = New Point(460, 276)
        UiTitlePanel4.Margin = New Padding(4, 5, 4, 5)
        UiTitlePanel4.MinimumSize = New Size(1, 1)
        UiTitlePanel4.Name = "UiTitlePanel4"
        UiTitlePanel4.Padding = New Padding(0, 35, 0, 0)
        UiTitlePanel4.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiTitlePanel4.ShowText = False
        UiTitlePanel4.Size = New Size(442, 209)
        UiTitlePanel4.Style = Sunny.UI.UIStyle.LayuiGreen
        UiTitlePanel4.TabIndex = 82
        UiTitlePanel4.Text = "表头4"
        UiTitlePanel4.TextAlignment = ContentAlignment.MiddleCenter
        UiTitlePanel4.TitleColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiTitlePanel4.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' Panel4
        ' 
        Panel4.Controls.Add(UiLabel18)
        Panel4.Controls.Add(UiLabel19)
        Panel4.Controls.Add(UiIntegerUpDown7)
        Panel4.Controls.Add(UiIntegerUpDown8)
        Panel4.Controls.Add(UiLabel20)
        Panel4.Controls.Add(UiComboBox8)
        Panel4.Location = New Point(3, 77)
        Panel4.Name = "Panel4"
        Panel4.Size = New Size(436, 129)
        Panel4.TabIndex = 136
        ' 
        ' UiLabel18
        ' 
        UiLabel18.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiLabel18.Location = New Point(17, 48)
        UiLabel18.Name = "UiLabel18"
        UiLabel18.Size = New Size(98, 23)
        UiLabel18.Style = Sunny.UI.UIStyle.LayuiGreen
        UiLabel18.TabIndex = 127
        UiLabel18.Text = "最大值"
        UiLabel18.TextAlign = ContentAlignment.MiddleLeft
        UiLabel18.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiLabel19
        ' 
        UiLabel19.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiLabel19.Location = New Point(17, 88)
        UiLabel19.Name = "UiLabel19"
        UiLabel19.Size = New Size(98, 23)
        UiLabel19.Style = Sunny.UI.UIStyle.LayuiGreen
        UiLabel19.TabIndex = 126
        UiLabel19.Text = "最小值"
        UiLabel19.TextAlign = ContentAlignment.MiddleLeft
        UiLabel19.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiIntegerUpDown7
        ' 
        UiIntegerUpDown7.FillColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiIntegerUpDown7.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiIntegerUpDown7.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiIntegerUpDown7.HasMaximum = True
        UiIntegerUpDown7.HasMinimum = True
        UiIntegerUpDown7.Location = New Point(121, 85)
        UiIntegerUpDown7.Margin = New Padding(4, 5, 4, 5)
        UiIntegerUpDown7.Maximum = 99999999
        UiIntegerUpDown7.MaximumEnabled = True
        UiIntegerUpDown7.Minimum = -9999999
        UiIntegerUpDown7.MinimumEnabled = True
        UiIntegerUpDown7.MinimumSize = New Size(100, 0)
        UiIntegerUpDown7.Name = "UiIntegerUpDown7"
        UiIntegerUpDown7.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiIntegerUpDown7.ShowText = False
        UiIntegerUpDown7.Size = New Size(200, 29)
        UiIntegerUpDown7.Style = Sunny.UI.UIStyle.LayuiGreen
        UiIntegerUpDown7.TabIndex = 131
        UiIntegerUpDown7.Text = "UiIntegerUpDown1"
        UiIntegerUpDown7.TextAlignment = ContentAlignment.MiddleCenter
        UiIntegerUpDown7.Value = 1
        UiIntegerUpDown7.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiIntegerUpDown8
        ' 
        UiIntegerUpDown8.FillColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiIntegerUpDown8.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiIntegerUpDown8.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiIntegerUpDown8.HasMaximum = True
        UiIntegerUpDown8.HasMinimum = True
        UiIntegerUpDown8.Location = New Point(121, 45)
        UiIntegerUpDown8.Margin = New Padding(4, 5, 4, 5)
        UiIntegerUpDown8.Maximum = 99999999
        UiIntegerUpDown8.MaximumEnabled = True
        UiIntegerUpDown8.Minimum = -9999999
        UiIntegerUpDown8.MinimumEnabled = True
        UiIntegerUpDown8.MinimumSize = New Size(100, 0)
        UiIntegerUpDown8.Name = "UiIntegerUpDown8"
        UiIntegerUpDown8.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiIntegerUpDown8.ShowText = False
        UiIntegerUpDown8.Size = New Size(200, 29)
        UiIntegerUpDown8.Style = Sunny.UI.UIStyle.LayuiGreen
        UiIntegerUpDown8.TabIndex = 132
        UiIntegerUpDown8.Text = "UiIntegerUpDown1"
        UiIntegerUpDown8.TextAlignment = ContentAlignment.MiddleCenter
        UiIntegerUpDown8.Value = 1
        UiIntegerUpDown8.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiLabel20
        ' 
        UiLabel20.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiLabel20.Location = New Point(17, 8)
        UiLabel20.Name = "UiLabel20"
        UiLabel20.Size = New Size(98, 23)
        UiLabel20.Style = Sunny.UI.UIStyle.LayuiGreen
        UiLabel20.TabIndex = 134
        UiLabel20.Text = "数据来源"
        UiLabel20.TextAlign = ContentAlignment.MiddleLeft
        UiLabel20.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiComboBox8
        ' 
        UiComboBox8.DataSource = Nothing
        UiComboBox8.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        UiComboBox8.FillColor = Color.White
        UiComboBox8.FillColor2 = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiComboBox8.Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiComboBox8.ItemHoverColor = Color.FromArgb(CByte(204), CByte(234), CByte(232))
        UiComboBox8.ItemRectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiComboBox8.ItemSelectBackColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiComboBox8.ItemSelectForeColor = Color.FromArgb(CByte(238), CByte(248), CByte(248))
        UiComboBox8.Location = New Point(121, 5)
        UiComboBox8.Margin = New Padding(4, 5, 4, 5)
        UiComboBox8.MinimumSize = New Size(63, 0)
        UiComboBox8.Name = "UiComboBox8"
        UiComboBox8.Padding = New Padding(0, 0, 30, 2)
        UiComboBox8.RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        UiComboBox8.Size = New Size(302, 29)
        UiComboBox8.Style = Sunny.UI.UIStyle.LayuiGreen
        UiComboBox8.TabIndex = 135
        UiComboBox8.TextAlignment = ContentAlignment.MiddleLeft
        UiComboBox8.Watermark = ""
        UiComboBox8.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' UiSwitch4
        ' 
        UiSwitch4.Active = True
        UiSwitch4.BackColor = Color.Transparent
        UiSwitch4.Font = New Font("宋体", 10.5F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        UiSwitch4.Location = New Point(191, 43)
        UiSwitch4.MinimumSize = New Size(1, 1)
        UiSwitch4.Name = "UiSwitch4"
        UiSwitch4.Size = New Size(60, 27)
        UiSwitch4.StyleCustomMode = True
        UiSwitch4.TabIndex = 105
        UiSwitch4.Text = "UiSwitch1"
        UiSwitch4.ZoomScaleRect = New Rectangle(0, 0, 0, 0)
        ' 
        ' Frm_Highlight
        ' 
        AutoScaleMode = AutoScaleMode.None
        ClientSize = New Size(911, 549)
        ControlBoxFillHoverColor = Color.FromArgb(CByte(51), CByte(171), CByte(160))
        Controls.Add(UiTitlePanel2)
        Controls.Add(UiTitlePanel4)
        Controls.Add(UiTitlePanel3)
        Controls.Add(UiTitlePanel1)
        Controls.Add(UiSymbolButton4)
        Controls.Add(UiSymbolButton3)
        Font = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        MaximizeBox = False
        MinimizeBox = False
        Name = "Frm_Highlight"
        RectColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        ShowIcon = False
        ShowInTaskbar = False
        Style = Sunny.UI.UIStyle.LayuiGreen
        StyleCustomMode = True
        Text = "表头设置"
        TextAlignment = StringAlignment.Center
        TitleColor = Color.FromArgb(CByte(0), CByte(150), CByte(136))
        TitleFont = New Font("宋体", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        ZoomScaleRect = New Rectangle(15, 15, 800, 510)
        Me.UiTitlePanel1.ResumeLayout(False)
        Panel1.ResumeLayout(False)
        Me.UiTitlePanel2.ResumeLayout(False)
        Panel2.ResumeLayout(False)
        Me.UiTitlePanel3.ResumeLayout(False)
        Panel3.ResumeLayout(False)
        Me.UiTitlePanel4.ResumeLayout(False)
        Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
    Private WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Private WithEvents UiSymbolButton4 As Sunny.UI.UISymbolButton
    Friend WithEvents UiTitlePanel1 As Sunny.UI.UITitlePanel
    Private WithEvents UiSwitch1 As Sunny.UI.UISwitch
    Friend WithEvents UiIntegerUpDown2 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiIntegerUpDown1 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiLabel4 As Sunny.UI.UILabel
    Friend WithEvents UiLabel3 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox1 As Sunny.UI.UIComboBox
    Friend WithEvents UiLabel5 As Sunny.UI.UILabel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents UiTitlePanel2 As Sunny.UI.UITitlePanel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents UiLabel8 As Sunny.UI.UILabel
    Friend WithEvents UiLabel9 As Sunny.UI.UILabel
    Friend WithEvents UiIntegerUpDown3 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiIntegerUpDown4 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiLabel10 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox4 As Sunny.UI.UIComboBox
    Private WithEvents UiSwitch2 As Sunny.UI.UISwitch
    Friend WithEvents UiTitlePanel3 As Sunny.UI.UITitlePanel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents UiLabel13 As Sunny.UI.UILabel
    Friend WithEvents UiLabel14 As Sunny.UI.UILabel
    Friend WithEvents UiIntegerUpDown5 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiIntegerUpDown6 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiLabel15 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox6 As Sunny.UI.UIComboBox
    Private WithEvents UiSwitch3 As Sunny.UI.UISwitch
    Friend WithEvents UiTitlePanel4 As Sunny.UI.UITitlePanel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents UiLabel18 As Sunny.UI.UILabel
    Friend WithEvents UiLabel19 As Sunny.UI.UILabel
    Friend WithEvents UiIntegerUpDown7 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiIntegerUpDown8 As Sunny.UI.UIIntegerUpDown
    Friend WithEvents UiLabel20 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox8 As Sunny.UI.UIComboBox
    Private WithEvents UiSwitch4 As Sunny.UI.UISwitch
End Class
