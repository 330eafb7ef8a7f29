<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_PLC_OUT
    Inherits System.Windows.Forms.Form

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
        Me.LblType = New System.Windows.Forms.Label()
        Me.CboType = New System.Windows.Forms.ComboBox()
        Me.LblAction = New System.Windows.Forms.Label()
        Me.CboAction = New System.Windows.Forms.ComboBox()
        Me.LblValue = New System.Windows.Forms.Label()
        Me.CboValue = New System.Windows.Forms.ComboBox()
        Me.NumValue = New System.Windows.Forms.NumericUpDown()
        Me.LblP1 = New System.Windows.Forms.Label()
        Me.LblP2 = New System.Windows.Forms.Label()
        Me.Var1 = New TELREZO.UC_VarSelect()
        Me.Var2 = New TELREZO.UC_VarSelect()
        Me.Btn_Data = New System.Windows.Forms.Button()
        Me.Btn_OK = New System.Windows.Forms.Button()
        Me.Btn_Cancel = New System.Windows.Forms.Button()
        CType(Me.NumValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.LblType.Name = "LblType"
        Me.CboType.Name = "CboType"
        Me.LblAction.Name = "LblAction"
        Me.CboAction.Name = "CboAction"
        Me.LblValue.Name = "LblValue"
        Me.CboValue.Name = "CboValue"
        Me.NumValue.Name = "NumValue"
        Me.LblP1.Name = "LblP1"
        Me.LblP2.Name = "LblP2"
        Me.Var1.Name = "Var1"
        Me.Var2.Name = "Var2"
        Me.Btn_Data.Name = "Btn_Data"
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.LblType.Location = New System.Drawing.Point(12, 15)
        Me.LblType.Size = New System.Drawing.Size(100, 22)
        Me.CboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboType.Location = New System.Drawing.Point(120, 12)
        Me.CboType.Size = New System.Drawing.Size(200, 22)
        Me.LblAction.Location = New System.Drawing.Point(12, 50)
        Me.LblAction.Size = New System.Drawing.Size(100, 22)
        Me.CboAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboAction.Location = New System.Drawing.Point(120, 47)
        Me.CboAction.Size = New System.Drawing.Size(200, 22)
        Me.LblValue.Location = New System.Drawing.Point(12, 85)
        Me.LblValue.Size = New System.Drawing.Size(100, 22)
        Me.CboValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboValue.Location = New System.Drawing.Point(120, 82)
        Me.CboValue.Size = New System.Drawing.Size(200, 22)
        Me.NumValue.Location = New System.Drawing.Point(120, 82)
        Me.NumValue.Size = New System.Drawing.Size(120, 22)
        Me.NumValue.Minimum = 1
        Me.NumValue.Maximum = 100
        Me.LblP1.Location = New System.Drawing.Point(12, 120)
        Me.LblP1.Size = New System.Drawing.Size(100, 22)
        Me.LblP2.Location = New System.Drawing.Point(12, 155)
        Me.LblP2.Size = New System.Drawing.Size(100, 22)
        Me.Var1.Location = New System.Drawing.Point(120, 117)
        Me.Var2.Location = New System.Drawing.Point(120, 152)
        Me.Btn_Data.Location = New System.Drawing.Point(120, 190)
        Me.Btn_Data.Size = New System.Drawing.Size(160, 30)
        Me.Btn_OK.Location = New System.Drawing.Point(300, 235)
        Me.Btn_OK.Size = New System.Drawing.Size(100, 30)
        Me.Btn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Btn_Cancel.Location = New System.Drawing.Point(420, 235)
        Me.Btn_Cancel.Size = New System.Drawing.Size(100, 30)
        Me.AcceptButton = Me.Btn_OK
        Me.CancelButton = Me.Btn_Cancel
        Me.ClientSize = New System.Drawing.Size(560, 280)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LblType, Me.CboType, Me.LblAction, Me.CboAction, Me.LblValue,
            Me.CboValue, Me.NumValue, Me.LblP1, Me.LblP2, Me.Var1, Me.Var2, Me.Btn_Data, Me.Btn_OK, Me.Btn_Cancel})
        Me.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_PLC_OUT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "输出"
        CType(Me.NumValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents LblType As System.Windows.Forms.Label
    Friend WithEvents CboType As System.Windows.Forms.ComboBox
    Friend WithEvents LblAction As System.Windows.Forms.Label
    Friend WithEvents CboAction As System.Windows.Forms.ComboBox
    Friend WithEvents LblValue As System.Windows.Forms.Label
    Friend WithEvents CboValue As System.Windows.Forms.ComboBox
    Friend WithEvents NumValue As System.Windows.Forms.NumericUpDown
    Friend WithEvents LblP1 As System.Windows.Forms.Label
    Friend WithEvents LblP2 As System.Windows.Forms.Label
    Friend WithEvents Var1 As TELREZO.UC_VarSelect
    Friend WithEvents Var2 As TELREZO.UC_VarSelect
    Friend WithEvents Btn_Data As System.Windows.Forms.Button
    Friend WithEvents Btn_OK As System.Windows.Forms.Button
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
End Class
