<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_PLC_Condition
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
        Me.RbOpen = New System.Windows.Forms.RadioButton()
        Me.RbClose = New System.Windows.Forms.RadioButton()
        Me.LblIndex = New System.Windows.Forms.Label()
        Me.CboIndex = New System.Windows.Forms.ComboBox()
        Me.NumIndex = New System.Windows.Forms.NumericUpDown()
        Me.UcSubject = New TELREZO.UC_VarConstConfigSel()
        Me.CboOperator = New System.Windows.Forms.ComboBox()
        Me.LblV1 = New System.Windows.Forms.Label()
        Me.LblV2 = New System.Windows.Forms.Label()
        Me.LblV3 = New System.Windows.Forms.Label()
        Me.LblV4 = New System.Windows.Forms.Label()
        Me.Var1 = New TELREZO.UC_VarSelect()
        Me.Var2 = New TELREZO.UC_VarSelect()
        Me.Var3 = New TELREZO.UC_VarSelect()
        Me.Var4 = New TELREZO.UC_VarSelect()
        Me.Btn_OK = New System.Windows.Forms.Button()
        Me.Btn_Cancel = New System.Windows.Forms.Button()
        CType(Me.NumIndex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.LblType.Name = "LblType"
        Me.CboType.Name = "CboType"
        Me.RbOpen.Name = "RbOpen"
        Me.RbClose.Name = "RbClose"
        Me.LblIndex.Name = "LblIndex"
        Me.CboIndex.Name = "CboIndex"
        Me.NumIndex.Name = "NumIndex"
        Me.UcSubject.Name = "UcSubject"
        Me.CboOperator.Name = "CboOperator"
        Me.LblV1.Name = "LblV1"
        Me.LblV2.Name = "LblV2"
        Me.LblV3.Name = "LblV3"
        Me.LblV4.Name = "LblV4"
        Me.Var1.Name = "Var1"
        Me.Var2.Name = "Var2"
        Me.Var3.Name = "Var3"
        Me.Var4.Name = "Var4"
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.LblType.Location = New System.Drawing.Point(12, 15)
        Me.LblType.Size = New System.Drawing.Size(100, 22)
        Me.LblType.Text = "类型"
        Me.CboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboType.Location = New System.Drawing.Point(120, 12)
        Me.CboType.Size = New System.Drawing.Size(200, 22)
        Me.RbOpen.Location = New System.Drawing.Point(340, 12)
        Me.RbOpen.Size = New System.Drawing.Size(90, 24)
        Me.RbOpen.Checked = True
        Me.RbOpen.Text = "常开"
        Me.RbClose.Location = New System.Drawing.Point(440, 12)
        Me.RbClose.Size = New System.Drawing.Size(90, 24)
        Me.RbClose.Text = "常闭"
        Me.LblIndex.Location = New System.Drawing.Point(12, 50)
        Me.LblIndex.Size = New System.Drawing.Size(100, 22)
        Me.CboIndex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboIndex.Location = New System.Drawing.Point(120, 47)
        Me.CboIndex.Size = New System.Drawing.Size(200, 22)
        Me.NumIndex.Location = New System.Drawing.Point(120, 47)
        Me.NumIndex.Size = New System.Drawing.Size(120, 22)
        Me.NumIndex.Minimum = 1
        Me.NumIndex.Maximum = 100
        Me.UcSubject.Location = New System.Drawing.Point(120, 47)
        Me.CboOperator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboOperator.Location = New System.Drawing.Point(120, 82)
        Me.CboOperator.Size = New System.Drawing.Size(120, 22)
        Me.LblV1.Location = New System.Drawing.Point(12, 120)
        Me.LblV1.Size = New System.Drawing.Size(100, 22)
        Me.LblV2.Location = New System.Drawing.Point(12, 155)
        Me.LblV2.Size = New System.Drawing.Size(100, 22)
        Me.LblV3.Location = New System.Drawing.Point(12, 190)
        Me.LblV3.Size = New System.Drawing.Size(100, 22)
        Me.LblV4.Location = New System.Drawing.Point(12, 225)
        Me.LblV4.Size = New System.Drawing.Size(100, 22)
        Me.Var1.Location = New System.Drawing.Point(120, 117)
        Me.Var2.Location = New System.Drawing.Point(120, 152)
        Me.Var3.Location = New System.Drawing.Point(120, 187)
        Me.Var4.Location = New System.Drawing.Point(120, 222)
        Me.Btn_OK.Location = New System.Drawing.Point(300, 270)
        Me.Btn_OK.Size = New System.Drawing.Size(100, 30)
        Me.Btn_OK.Text = "确定"
        Me.Btn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Btn_Cancel.Location = New System.Drawing.Point(420, 270)
        Me.Btn_Cancel.Size = New System.Drawing.Size(100, 30)
        Me.Btn_Cancel.Text = "取消"
        Me.AcceptButton = Me.Btn_OK
        Me.CancelButton = Me.Btn_Cancel
        Me.ClientSize = New System.Drawing.Size(560, 315)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LblType, Me.CboType, Me.RbOpen, Me.RbClose, Me.LblIndex,
            Me.CboIndex, Me.NumIndex, Me.UcSubject, Me.CboOperator, Me.LblV1, Me.LblV2, Me.LblV3, Me.LblV4,
            Me.Var1, Me.Var2, Me.Var3, Me.Var4, Me.Btn_OK, Me.Btn_Cancel})
        Me.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_PLC_Condition"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "条件"
        CType(Me.NumIndex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents LblType As System.Windows.Forms.Label
    Friend WithEvents CboType As System.Windows.Forms.ComboBox
    Friend WithEvents RbOpen As System.Windows.Forms.RadioButton
    Friend WithEvents RbClose As System.Windows.Forms.RadioButton
    Friend WithEvents LblIndex As System.Windows.Forms.Label
    Friend WithEvents CboIndex As System.Windows.Forms.ComboBox
    Friend WithEvents NumIndex As System.Windows.Forms.NumericUpDown
    Friend WithEvents UcSubject As TELREZO.UC_VarConstConfigSel
    Friend WithEvents CboOperator As System.Windows.Forms.ComboBox
    Friend WithEvents LblV1 As System.Windows.Forms.Label
    Friend WithEvents LblV2 As System.Windows.Forms.Label
    Friend WithEvents LblV3 As System.Windows.Forms.Label
    Friend WithEvents LblV4 As System.Windows.Forms.Label
    Friend WithEvents Var1 As TELREZO.UC_VarSelect
    Friend WithEvents Var2 As TELREZO.UC_VarSelect
    Friend WithEvents Var3 As TELREZO.UC_VarSelect
    Friend WithEvents Var4 As TELREZO.UC_VarSelect
    Friend WithEvents Btn_OK As System.Windows.Forms.Button
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
End Class
