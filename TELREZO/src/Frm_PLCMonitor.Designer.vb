<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_PLCMonitor
    Inherits Sunny.UI.UIPage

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabMain = New System.Windows.Forms.TabControl()
        Me.TabFlag = New System.Windows.Forms.TabPage()
        Me.TabTimer = New System.Windows.Forms.TabPage()
        Me.TabCycTimer = New System.Windows.Forms.TabPage()
        Me.TabComputation = New System.Windows.Forms.TabPage()
        Me.TabConfig = New System.Windows.Forms.TabPage()
        Me.FlpFlag = New System.Windows.Forms.FlowLayoutPanel()
        Me.FlpTimer = New System.Windows.Forms.FlowLayoutPanel()
        Me.FlpCycTimer = New System.Windows.Forms.FlowLayoutPanel()
        Me.FlpComputation = New System.Windows.Forms.FlowLayoutPanel()
        Me.FlpConfig = New System.Windows.Forms.FlowLayoutPanel()
        Me.TabMain.SuspendLayout()
        Me.SuspendLayout()
        Me.FlpFlag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlpFlag.Name = "FlpFlag"
        Me.FlpFlag.AutoScroll = True
        Me.FlpTimer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlpTimer.Name = "FlpTimer"
        Me.FlpTimer.AutoScroll = True
        Me.FlpCycTimer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlpCycTimer.Name = "FlpCycTimer"
        Me.FlpCycTimer.AutoScroll = True
        Me.FlpComputation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlpComputation.Name = "FlpComputation"
        Me.FlpComputation.AutoScroll = True
        Me.FlpConfig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlpConfig.Name = "FlpConfig"
        Me.FlpConfig.AutoScroll = True
        Me.TabFlag.Name = "TabFlag"
        Me.TabTimer.Name = "TabTimer"
        Me.TabCycTimer.Name = "TabCycTimer"
        Me.TabComputation.Name = "TabComputation"
        Me.TabConfig.Name = "TabConfig"
        Me.TabFlag.Controls.Add(Me.FlpFlag)
        Me.TabTimer.Controls.Add(Me.FlpTimer)
        Me.TabCycTimer.Controls.Add(Me.FlpCycTimer)
        Me.TabComputation.Controls.Add(Me.FlpComputation)
        Me.TabConfig.Controls.Add(Me.FlpConfig)
        Me.TabMain.Controls.Add(Me.TabFlag)
        Me.TabMain.Controls.Add(Me.TabTimer)
        Me.TabMain.Controls.Add(Me.TabCycTimer)
        Me.TabMain.Controls.Add(Me.TabComputation)
        Me.TabMain.Controls.Add(Me.TabConfig)
        Me.TabMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabMain.Name = "TabMain"
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.TabMain)
        Me.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Name = "Frm_PLCMonitor"
        Me.Text = "PLC调试"
        Me.TabMain.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents TabMain As System.Windows.Forms.TabControl
    Friend WithEvents TabFlag As System.Windows.Forms.TabPage
    Friend WithEvents TabTimer As System.Windows.Forms.TabPage
    Friend WithEvents TabCycTimer As System.Windows.Forms.TabPage
    Friend WithEvents TabComputation As System.Windows.Forms.TabPage
    Friend WithEvents TabConfig As System.Windows.Forms.TabPage
    Friend WithEvents FlpFlag As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlpTimer As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlpCycTimer As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlpComputation As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlpConfig As System.Windows.Forms.FlowLayoutPanel
End Class
