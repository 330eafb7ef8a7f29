<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UFlag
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
        Me.uiPanel1 = New Sunny.UI.UIPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.uiPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'uiPanel1
        '
        Me.uiPanel1.BackColor = System.Drawing.Color.Transparent
        Me.uiPanel1.Controls.Add(Me.Label1)
        Me.uiPanel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.uiPanel1.Location = New System.Drawing.Point(0, 0)
        Me.uiPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.uiPanel1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.uiPanel1.Name = "uiPanel1"
        Me.uiPanel1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.uiPanel1.Radius = 10
        Me.uiPanel1.RectColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uiPanel1.Size = New System.Drawing.Size(224, 51)
        Me.uiPanel1.Style = Sunny.UI.UIStyle.Custom
        Me.uiPanel1.StyleCustomMode = True
        Me.uiPanel1.TabIndex = 9
        Me.uiPanel1.Text = "False"
        Me.uiPanel1.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.uiPanel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(215, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UFlag
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.uiPanel1)
        Me.Name = "UFlag"
        Me.Size = New System.Drawing.Size(233, 58)
        Me.uiPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents uiPanel1 As Sunny.UI.UIPanel
    Friend WithEvents Label1 As Label
End Class
