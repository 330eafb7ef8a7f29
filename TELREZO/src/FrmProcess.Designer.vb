<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProcess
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
        Me.uiProgressIndicator1 = New Sunny.UI.UIProgressIndicator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'uiProgressIndicator1
        '
        Me.uiProgressIndicator1.BackColor = System.Drawing.Color.Transparent
        Me.uiProgressIndicator1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.uiProgressIndicator1.Location = New System.Drawing.Point(130, 19)
        Me.uiProgressIndicator1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.uiProgressIndicator1.Name = "uiProgressIndicator1"
        Me.uiProgressIndicator1.Size = New System.Drawing.Size(116, 73)
        Me.uiProgressIndicator1.Style = Sunny.UI.UIStyle.Custom
        Me.uiProgressIndicator1.TabIndex = 118
        Me.uiProgressIndicator1.Text = "uiProgressIndicator1"
        Me.uiProgressIndicator1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(34, 111)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(309, 69)
        Me.Label1.TabIndex = 119
        Me.Label1.Text = "正在读配置,请稍后..."
        '
        'FrmProcess
        '
        Me.AllowShowTitle = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(376, 186)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.uiProgressIndicator1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmProcess"
        Me.Padding = New System.Windows.Forms.Padding(0)
        Me.ShowInTaskbar = False
        Me.ShowRadius = False
        Me.ShowShadow = True
        Me.ShowTitle = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Style = Sunny.UI.UIStyle.Custom
        Me.Text = "Form1"
        Me.ZoomScaleRect = New System.Drawing.Rectangle(15, 15, 473, 307)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents uiProgressIndicator1 As Sunny.UI.UIProgressIndicator
    Friend WithEvents Label1 As Label
End Class
