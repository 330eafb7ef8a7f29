<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Printer
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Printer))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txtData = New System.Windows.Forms.TextBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.NumPageHeight = New System.Windows.Forms.NumericUpDown()
        Me.NumPageWidth = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NumStrTop = New System.Windows.Forms.NumericUpDown()
        Me.NumStrLeft = New System.Windows.Forms.NumericUpDown()
        Me.NumStrRowledge = New System.Windows.Forms.NumericUpDown()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.numBarCodeSize = New System.Windows.Forms.NumericUpDown()
        Me.NumBarcodeTop = New System.Windows.Forms.NumericUpDown()
        Me.NumBarcodeLeft = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Combo_Print = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Print_BarCode = New System.Drawing.Printing.PrintDocument()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumPageHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumPageWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.NumStrTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumStrLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumStrRowledge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.numBarCodeSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumBarcodeTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumBarcodeLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.txtData)
        Me.GroupBox1.Controls.Add(Me.label1)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(329, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(259, 353)
        Me.GroupBox1.TabIndex = 107
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "二维码显示"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(73, 306)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(103, 30)
        Me.Button2.TabIndex = 109
        Me.Button2.Text = "生成二维码"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'txtData
        '
        Me.txtData.BackColor = System.Drawing.Color.White
        Me.txtData.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtData.Location = New System.Drawing.Point(38, 276)
        Me.txtData.MaxLength = 24
        Me.txtData.Name = "txtData"
        Me.txtData.Size = New System.Drawing.Size(206, 21)
        Me.txtData.TabIndex = 107
        Me.txtData.Text = "1232SDWDW1234567DDD23456"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(3, 280)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(35, 12)
        Me.label1.TabIndex = 108
        Me.label1.Text = "IMEI:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 51)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 12)
        Me.Label14.TabIndex = 108
        Me.Label14.Text = "纸张大小"
        '
        'NumPageHeight
        '
        Me.NumPageHeight.Location = New System.Drawing.Point(147, 47)
        Me.NumPageHeight.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumPageHeight.Name = "NumPageHeight"
        Me.NumPageHeight.Size = New System.Drawing.Size(55, 21)
        Me.NumPageHeight.TabIndex = 110
        Me.NumPageHeight.Value = New Decimal(New Integer() {35, 0, 0, 0})
        '
        'NumPageWidth
        '
        Me.NumPageWidth.Location = New System.Drawing.Point(77, 47)
        Me.NumPageWidth.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumPageWidth.Name = "NumPageWidth"
        Me.NumPageWidth.Size = New System.Drawing.Size(52, 21)
        Me.NumPageWidth.TabIndex = 111
        Me.NumPageWidth.Value = New Decimal(New Integer() {160, 0, 0, 0})
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(8, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(312, 360)
        Me.GroupBox2.TabIndex = 112
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "打印设置"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.NumStrTop)
        Me.GroupBox5.Controls.Add(Me.NumStrLeft)
        Me.GroupBox5.Controls.Add(Me.NumStrRowledge)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(8, 249)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(155, 105)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "字串"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 108
        Me.Label5.Text = "上边距"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 49)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 108
        Me.Label6.Text = "左边距"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 76)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 12)
        Me.Label7.TabIndex = 108
        Me.Label7.Text = "行间距"
        '
        'NumStrTop
        '
        Me.NumStrTop.Location = New System.Drawing.Point(78, 18)
        Me.NumStrTop.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumStrTop.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumStrTop.Name = "NumStrTop"
        Me.NumStrTop.Size = New System.Drawing.Size(52, 21)
        Me.NumStrTop.TabIndex = 111
        Me.NumStrTop.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumStrLeft
        '
        Me.NumStrLeft.Location = New System.Drawing.Point(78, 45)
        Me.NumStrLeft.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumStrLeft.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumStrLeft.Name = "NumStrLeft"
        Me.NumStrLeft.Size = New System.Drawing.Size(52, 21)
        Me.NumStrLeft.TabIndex = 111
        Me.NumStrLeft.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumStrRowledge
        '
        Me.NumStrRowledge.Location = New System.Drawing.Point(78, 72)
        Me.NumStrRowledge.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumStrRowledge.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumStrRowledge.Name = "NumStrRowledge"
        Me.NumStrRowledge.Size = New System.Drawing.Size(52, 21)
        Me.NumStrRowledge.TabIndex = 111
        '
        'Button3
        '
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(197, 271)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(85, 37)
        Me.Button3.TabIndex = 116
        Me.Button3.Text = "恢复默认值"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.ComboBox1)
        Me.GroupBox4.Controls.Add(Me.numBarCodeSize)
        Me.GroupBox4.Controls.Add(Me.NumBarcodeTop)
        Me.GroupBox4.Controls.Add(Me.NumBarcodeLeft)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(8, 123)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 122)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "二维码"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 12)
        Me.Label9.TabIndex = 108
        Me.Label9.Text = "大小"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.ItemHeight = 12
        Me.ComboBox1.Items.AddRange(New Object() {"L", "M", "Q", "H"})
        Me.ComboBox1.Location = New System.Drawing.Point(78, 96)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(52, 20)
        Me.ComboBox1.TabIndex = 113
        '
        'numBarCodeSize
        '
        Me.numBarCodeSize.Location = New System.Drawing.Point(78, 15)
        Me.numBarCodeSize.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.numBarCodeSize.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numBarCodeSize.Name = "numBarCodeSize"
        Me.numBarCodeSize.Size = New System.Drawing.Size(52, 21)
        Me.numBarCodeSize.TabIndex = 111
        Me.numBarCodeSize.Value = New Decimal(New Integer() {33, 0, 0, 0})
        '
        'NumBarcodeTop
        '
        Me.NumBarcodeTop.Location = New System.Drawing.Point(78, 42)
        Me.NumBarcodeTop.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumBarcodeTop.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumBarcodeTop.Name = "NumBarcodeTop"
        Me.NumBarcodeTop.Size = New System.Drawing.Size(52, 21)
        Me.NumBarcodeTop.TabIndex = 111
        Me.NumBarcodeTop.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumBarcodeLeft
        '
        Me.NumBarcodeLeft.Location = New System.Drawing.Point(78, 69)
        Me.NumBarcodeLeft.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumBarcodeLeft.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumBarcodeLeft.Name = "NumBarcodeLeft"
        Me.NumBarcodeLeft.Size = New System.Drawing.Size(52, 21)
        Me.NumBarcodeLeft.TabIndex = 111
        Me.NumBarcodeLeft.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(13, 100)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 12)
        Me.Label10.TabIndex = 108
        Me.Label10.Text = "纠错率"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 108
        Me.Label4.Text = "左边距"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 108
        Me.Label3.Text = "上边距"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Combo_Print)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox3.Controls.Add(Me.NumPageWidth)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.NumPageHeight)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(8, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(298, 100)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "打印机"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 78)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 117
        Me.Label8.Text = "打印张数"
        '
        'Combo_Print
        '
        Me.Combo_Print.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Print.FormattingEnabled = True
        Me.Combo_Print.ItemHeight = 12
        Me.Combo_Print.Location = New System.Drawing.Point(78, 20)
        Me.Combo_Print.Name = "Combo_Print"
        Me.Combo_Print.Size = New System.Drawing.Size(196, 20)
        Me.Combo_Print.TabIndex = 113
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(77, 74)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(52, 21)
        Me.NumericUpDown1.TabIndex = 111
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(133, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 12)
        Me.Label2.TabIndex = 112
        Me.Label2.Text = "X"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(13, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 12)
        Me.Label12.TabIndex = 114
        Me.Label12.Text = "打印机"
        '
        'Button7
        '
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Image = My.Resources.Resources.PrintHS
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(197, 181)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(85, 37)
        Me.Button7.TabIndex = 115
        Me.Button7.Text = "打印"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(197, 226)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(85, 37)
        Me.Button4.TabIndex = 115
        Me.Button4.Text = "字体设置"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(207, 370)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 39)
        Me.Button5.TabIndex = 117
        Me.Button5.Text = "确定"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(306, 370)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(80, 39)
        Me.Button6.TabIndex = 118
        Me.Button6.Text = "退出"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Print_BarCode
        '
        '
        'FontDialog1
        '
        Me.FontDialog1.Font = New System.Drawing.Font("宋体", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FontDialog1.FontMustExist = True
        Me.FontDialog1.ShowApply = True
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Image = My.Resources.Resources.PrintPreviewHS
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(197, 136)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 37)
        Me.Button1.TabIndex = 115
        Me.Button1.Text = "  打印预览"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(66, 149)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(116, 93)
        Me.PictureBox2.TabIndex = 106
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(28, 26)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(187, 86)
        Me.PictureBox1.TabIndex = 106
        Me.PictureBox1.TabStop = False
        '
        'Frm_Printer
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(592, 414)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Frm_Printer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Frm_Printer"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumPageHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumPageWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.NumStrTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumStrLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumStrRowledge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.numBarCodeSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumBarcodeTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumBarcodeLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NumPageHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumPageWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents Label12 As System.Windows.Forms.Label
    Private WithEvents Combo_Print As System.Windows.Forms.ComboBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents NumBarcodeLeft As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumBarcodeTop As System.Windows.Forms.NumericUpDown
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumStrLeft As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumStrTop As System.Windows.Forms.NumericUpDown
    Private WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumStrRowledge As System.Windows.Forms.NumericUpDown
    Private WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Private WithEvents txtData As System.Windows.Forms.TextBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Print_BarCode As System.Drawing.Printing.PrintDocument
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Private WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numBarCodeSize As System.Windows.Forms.NumericUpDown
    Private WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Private WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Private WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
End Class
