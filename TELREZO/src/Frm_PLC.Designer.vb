<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_PLC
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
        Me.PnlTool = New System.Windows.Forms.Panel()
        Me.PicNO = New System.Windows.Forms.PictureBox()
        Me.PicNC = New System.Windows.Forms.PictureBox()
        Me.PicOUT = New System.Windows.Forms.PictureBox()
        Me.BtnVariable = New Sunny.UI.UISymbolButton()
        Me.BtnRename = New Sunny.UI.UISymbolButton()
        Me.CboRename = New Sunny.UI.UIComboBox()
        Me.FLPMain = New System.Windows.Forms.FlowLayoutPanel()
        Me.PicLine = New System.Windows.Forms.Label()
        Me.PnlTool.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlTool
        '
        Me.PnlTool.Controls.Add(Me.PicNO)
        Me.PnlTool.Controls.Add(Me.PicNC)
        Me.PnlTool.Controls.Add(Me.PicOUT)
        Me.PnlTool.Controls.Add(Me.BtnVariable)
        Me.PnlTool.Controls.Add(Me.CboRename)
        Me.PnlTool.Controls.Add(Me.BtnRename)
        Me.PnlTool.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlTool.Name = "PnlTool"
        Me.PnlTool.Size = New System.Drawing.Size(900, 56)
        '
        'PicNO
        '
        Me.PicNO.Image = Global.TELREZO.My.Resources.Resources.openBlank
        Me.PicNO.Location = New System.Drawing.Point(10, 8)
        Me.PicNO.Name = "PicNO"
        Me.PicNO.Size = New System.Drawing.Size(40, 40)
        Me.PicNO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicNO.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'PicNC
        '
        Me.PicNC.Image = Global.TELREZO.My.Resources.Resources.CloseBlank
        Me.PicNC.Location = New System.Drawing.Point(60, 8)
        Me.PicNC.Name = "PicNC"
        Me.PicNC.Size = New System.Drawing.Size(40, 40)
        Me.PicNC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicNC.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'PicOUT
        '
        Me.PicOUT.Image = Global.TELREZO.My.Resources.Resources.OUTBlank
        Me.PicOUT.Location = New System.Drawing.Point(110, 8)
        Me.PicOUT.Name = "PicOUT"
        Me.PicOUT.Size = New System.Drawing.Size(40, 40)
        Me.PicOUT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicOUT.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'BtnVariable
        '
        Me.BtnVariable.Location = New System.Drawing.Point(170, 10)
        Me.BtnVariable.Name = "BtnVariable"
        Me.BtnVariable.Size = New System.Drawing.Size(150, 35)
        Me.BtnVariable.Text = "变量运算"
        '
        'CboRename
        '
        Me.CboRename.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.CboRename.Location = New System.Drawing.Point(340, 14)
        Me.CboRename.Name = "CboRename"
        Me.CboRename.Size = New System.Drawing.Size(200, 29)
        '
        'BtnRename
        '
        Me.BtnRename.Location = New System.Drawing.Point(550, 10)
        Me.BtnRename.Name = "BtnRename"
        Me.BtnRename.Size = New System.Drawing.Size(120, 35)
        Me.BtnRename.Text = "重命名"
        '
        'FLPMain
        '
        Me.FLPMain.AllowDrop = True
        Me.FLPMain.AutoScroll = True
        Me.FLPMain.BackColor = System.Drawing.Color.White
        Me.FLPMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FLPMain.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FLPMain.Name = "FLPMain"
        Me.FLPMain.WrapContents = False
        '
        'PicLine
        '
        Me.PicLine.BackColor = System.Drawing.Color.Red
        Me.PicLine.Name = "PicLine"
        Me.PicLine.Size = New System.Drawing.Size(600, 3)
        Me.PicLine.Visible = False
        '
        'Frm_PLC
        '
        Me.AllowDrop = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.PicLine)
        Me.Controls.Add(Me.FLPMain)
        Me.Controls.Add(Me.PnlTool)
        Me.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Name = "Frm_PLC"
        Me.Text = "PLC"
        Me.PnlTool.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PnlTool As System.Windows.Forms.Panel
    Friend WithEvents PicNO As System.Windows.Forms.PictureBox
    Friend WithEvents PicNC As System.Windows.Forms.PictureBox
    Friend WithEvents PicOUT As System.Windows.Forms.PictureBox
    Friend WithEvents BtnVariable As Sunny.UI.UISymbolButton
    Friend WithEvents CboRename As Sunny.UI.UIComboBox
    Friend WithEvents BtnRename As Sunny.UI.UISymbolButton
    Friend WithEvents FLPMain As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PicLine As System.Windows.Forms.Label
End Class
