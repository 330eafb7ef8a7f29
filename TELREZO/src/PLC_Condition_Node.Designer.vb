<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PLC_Condition_Node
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PLC_Condition_Node))
        Me.PnlRight = New System.Windows.Forms.Panel()
        Me.PnlLast = New System.Windows.Forms.Panel()
        Me.LblTop = New System.Windows.Forms.Label()
        Me.PnlLeft = New System.Windows.Forms.Panel()
        Me.LblBottom = New System.Windows.Forms.Label()
        Me.Pic2 = New System.Windows.Forms.PictureBox()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.PnlMiddle = New System.Windows.Forms.Panel()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlRight
        '
        Me.PnlRight.AllowDrop = True
        Me.PnlRight.BackColor = System.Drawing.Color.Transparent
        Me.PnlRight.BackgroundImage = Global.TELREZO.My.Resources.Resources.plcline
        Me.PnlRight.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PnlRight.Location = New System.Drawing.Point(78, 20)
        Me.PnlRight.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlRight.Name = "PnlRight"
        Me.PnlRight.Size = New System.Drawing.Size(23, 35)
        Me.PnlRight.TabIndex = 4
        '
        'PnlLast
        '
        Me.PnlLast.AllowDrop = True
        Me.PnlLast.BackColor = System.Drawing.Color.Transparent
        Me.PnlLast.BackgroundImage = Global.TELREZO.My.Resources.Resources.plcline
        Me.PnlLast.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PnlLast.Location = New System.Drawing.Point(101, 20)
        Me.PnlLast.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlLast.Name = "PnlLast"
        Me.PnlLast.Size = New System.Drawing.Size(27, 35)
        Me.PnlLast.TabIndex = 5
        '
        'LblTop
        '
        Me.LblTop.AutoEllipsis = True
        Me.LblTop.BackColor = System.Drawing.Color.Transparent
        Me.LblTop.Font = New System.Drawing.Font("宋体", 8.0!)
        Me.LblTop.Location = New System.Drawing.Point(3, 0)
        Me.LblTop.Name = "LblTop"
        Me.LblTop.Size = New System.Drawing.Size(95, 22)
        Me.LblTop.TabIndex = 6
        Me.LblTop.Text = "***"
        Me.LblTop.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlLeft
        '
        Me.PnlLeft.AllowDrop = True
        Me.PnlLeft.BackColor = System.Drawing.Color.Transparent
        Me.PnlLeft.BackgroundImage = Global.TELREZO.My.Resources.Resources.plcline
        Me.PnlLeft.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PnlLeft.Location = New System.Drawing.Point(0, 20)
        Me.PnlLeft.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlLeft.Name = "PnlLeft"
        Me.PnlLeft.Size = New System.Drawing.Size(23, 35)
        Me.PnlLeft.TabIndex = 8
        '
        'LblBottom
        '
        Me.LblBottom.AutoEllipsis = True
        Me.LblBottom.Font = New System.Drawing.Font("宋体", 8.0!)
        Me.LblBottom.Location = New System.Drawing.Point(3, 55)
        Me.LblBottom.Name = "LblBottom"
        Me.LblBottom.Size = New System.Drawing.Size(95, 22)
        Me.LblBottom.TabIndex = 6
        Me.LblBottom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pic2
        '
        Me.Pic2.Image = CType(resources.GetObject("Pic2.Image"), System.Drawing.Image)
        Me.Pic2.Location = New System.Drawing.Point(22, 40)
        Me.Pic2.Margin = New System.Windows.Forms.Padding(0)
        Me.Pic2.Name = "Pic2"
        Me.Pic2.Size = New System.Drawing.Size(18, 17)
        Me.Pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic2.TabIndex = 3
        Me.Pic2.TabStop = False
        '
        'Pic1
        '
        Me.Pic1.BackColor = System.Drawing.Color.Transparent
        Me.Pic1.Image = Global.TELREZO.My.Resources.Resources.openBlank
        Me.Pic1.Location = New System.Drawing.Point(23, 20)
        Me.Pic1.Margin = New System.Windows.Forms.Padding(0)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(55, 35)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic1.TabIndex = 2
        Me.Pic1.TabStop = False
        '
        'PnlMiddle
        '
        Me.PnlMiddle.AllowDrop = True
        Me.PnlMiddle.BackgroundImage = Global.TELREZO.My.Resources.Resources.plcline
        Me.PnlMiddle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PnlMiddle.Location = New System.Drawing.Point(0, 24)
        Me.PnlMiddle.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlMiddle.Name = "PnlMiddle"
        Me.PnlMiddle.Size = New System.Drawing.Size(101, 27)
        Me.PnlMiddle.TabIndex = 7
        '
        'PLC_Condition_Node
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.LblTop)
        Me.Controls.Add(Me.Pic2)
        Me.Controls.Add(Me.PnlRight)
        Me.Controls.Add(Me.LblBottom)
        Me.Controls.Add(Me.PnlLeft)
        Me.Controls.Add(Me.Pic1)
        Me.Controls.Add(Me.PnlLast)
        Me.Controls.Add(Me.PnlMiddle)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "PLC_Condition_Node"
        Me.Size = New System.Drawing.Size(101, 79)
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents PnlRight As System.Windows.Forms.Panel
    Friend WithEvents PnlLast As System.Windows.Forms.Panel
    Friend WithEvents LblTop As System.Windows.Forms.Label
    Friend WithEvents PnlMiddle As System.Windows.Forms.Panel
    Friend WithEvents PnlLeft As System.Windows.Forms.Panel
    Friend WithEvents LblBottom As System.Windows.Forms.Label

End Class
