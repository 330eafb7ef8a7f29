<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UTimer
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.uiPanel1 = New Sunny.UI.UIPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.uiPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'uiPanel1
        '
        Me.uiPanel1.BackColor = System.Drawing.Color.Transparent
        Me.uiPanel1.Controls.Add(Me.Label3)
        Me.uiPanel1.Controls.Add(Me.Label2)
        Me.uiPanel1.Controls.Add(Me.Label1)
        Me.uiPanel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.uiPanel1.Location = New System.Drawing.Point(0, 0)
        Me.uiPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.uiPanel1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.uiPanel1.Name = "uiPanel1"
        Me.uiPanel1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.uiPanel1.Radius = 10
        Me.uiPanel1.RectColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uiPanel1.Size = New System.Drawing.Size(224, 72)
        Me.uiPanel1.Style = Sunny.UI.UIStyle.Custom
        Me.uiPanel1.StyleCustomMode = True
        Me.uiPanel1.TabIndex = 9
        Me.uiPanel1.Text = Nothing
        Me.uiPanel1.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.uiPanel1.ZoomScaleRect = New System.Drawing.Rectangle(0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.Label3.Size = New System.Drawing.Size(201, 19)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "---"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.Label2.Size = New System.Drawing.Size(201, 19)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "---"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 200
        Me.ToolTip1.ReshowDelay = 100
        '
        'UTimer
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.uiPanel1)
        Me.Name = "UTimer"
        Me.Size = New System.Drawing.Size(233, 77)
        Me.uiPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents uiPanel1 As Sunny.UI.UIPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As Label
End Class
