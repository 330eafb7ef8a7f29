<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PLC_Variable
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.PicMove = New System.Windows.Forms.PictureBox()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        CType(Me.PicMove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(165, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(568, 33)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Z=f(x,y)"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(87, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(62, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Edit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(7, 8)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 11
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'PicMove
        '
        Me.PicMove.Image = Global.TELREZO.My.Resources.Resources.Updown
        Me.PicMove.Location = New System.Drawing.Point(63, 0)
        Me.PicMove.Margin = New System.Windows.Forms.Padding(0)
        Me.PicMove.Name = "PicMove"
        Me.PicMove.Size = New System.Drawing.Size(12, 32)
        Me.PicMove.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMove.TabIndex = 10
        Me.PicMove.TabStop = False
        '
        'Pic1
        '
        Me.Pic1.Image = Global.TELREZO.My.Resources.Resources.delete1
        Me.Pic1.Location = New System.Drawing.Point(28, 2)
        Me.Pic1.Margin = New System.Windows.Forms.Padding(0)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(26, 26)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic1.TabIndex = 9
        Me.Pic1.TabStop = False
        '
        'PLC_Variable
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.PicMove)
        Me.Controls.Add(Me.Pic1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Name = "PLC_Variable"
        Me.Size = New System.Drawing.Size(749, 40)
        CType(Me.PicMove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label2 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Pic1 As PictureBox
    Friend WithEvents PicMove As PictureBox
    Friend WithEvents CheckBox1 As CheckBox
End Class
