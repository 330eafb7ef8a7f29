' A dialog for setting up and previewing a label print job: it draws a QR code of txtData's text,
' with that text split into lines beside it, and sends the result to a printer chosen from the
' installed ones. Load copies the shared PrinterPara values into the controls, then sets isLoad,
' so every later control change writes back to PrinterPara and redraws the preview through
' DrawBarCode. DrawBarCode keeps the encoded code in the image field, which the PrintPage handler
' hands to PrinterBarCode for both preview and printing. Button5 saves PrinterPara to My.Settings
' and sets ClickOK; any other way of closing calls ReadPrintConfig instead.
Imports System.Drawing.Printing
Imports ThoughtWorks.QRCode.Codec
Public Class Frm_Printer
    ''' <summary>
    ''' isLoad stays False while Load fills the controls, so the ValueChanged and
    ''' SelectedIndexChanged handlers skip their write-back and redraw until every value is in
    ''' place.
    ''' </summary>
    Dim isLoad As Boolean = False
    ''' <summary>
    ''' This holds the last QR code bitmap made by DrawBarCode; it is shown in PictureBox2 and used
    ''' again at print time, so it is not disposed while it is current.
    ''' </summary>
    Dim image As Bitmap
    ''' <summary>
    ''' Only Button5 sets this; FormClosed reads it to decide whether to call ReadPrintConfig.
    ''' </summary>
    Dim ClickOK As Boolean = False
    ''' <summary>
    ''' Because isLoad is already True here, each assignment to a numeric box or ComboBox1 runs that
    ''' control's handler, which updates PrinterPara and redraws once per changed value; a value
    ''' equal to the current one raises no event.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        NumPageWidth.Value = 170
        NumPageHeight.Value = 58
        NumericUpDown1.Value = 1
        numBarCodeSize.Value = 44
        NumBarcodeTop.Value = 3
        NumBarcodeLeft.Value = 8
        ComboBox1.SelectedIndex = 1

        NumStrTop.Value = 3
        NumStrLeft.Value = 6
        NumStrRowledge.Value = 0

        ' The font is set after the redraws above, so the preview shows it only from the next
        ' DrawBarCode call.
        PrinterPara.fontName = "宋体"
        PrinterPara.fontSize = "7.5"
        PrinterPara.fontBolid = True
        PrinterPara.fontU = New Font(PrinterPara.fontName, PrinterPara.fontSize, FontStyle.Bold)
        txtData.Font = PrinterPara.fontU
    End Sub
    ''' <summary>
    ''' Copies every control into PrinterPara and persists it through SaveConfig, then sets ClickOK
    ''' before closing so that FormClosed skips ReadPrintConfig.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        PrinterPara.打印机名称 = Combo_Print.Text
        PrinterPara.纸张宽度 = Convert.ToInt32(NumPageWidth.Value)
        PrinterPara.纸张高度 = Convert.ToInt32(NumPageHeight.Value)
        PrinterPara.二维码上边距 = Convert.ToInt32(NumBarcodeTop.Value)
        PrinterPara.二维码左边距 = Convert.ToInt32(NumBarcodeLeft.Value)
        PrinterPara.字串上边距 = Convert.ToInt32(NumStrTop.Value)
        PrinterPara.字串左边距 = Convert.ToInt32(NumStrLeft.Value)
        PrinterPara.字串行间距 = Convert.ToInt32(NumStrRowledge.Value)
        PrinterPara.打印张数 = Convert.ToInt32(NumericUpDown1.Value)
        PrinterPara.二维码大小 = numBarCodeSize.Value
        PrinterPara.纠错率 = ComboBox1.SelectedIndex
        ' The font fields are read back from fontU, which Button3 or Button4 may have replaced, so
        ' the saved name, size and bold flag match the font actually drawn with.
        PrinterPara.fontName = PrinterPara.fontU.Name
        PrinterPara.fontSize = PrinterPara.fontU.Size
        PrinterPara.fontBolid = PrinterPara.fontU.Bold
        SaveConfig()
        ClickOK = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Opens the font dialog on the current font; on OK the new font goes into PrinterPara.fontU
    ''' and txtData, and DrawBarCode uses it from its next call.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        FontDialog1.Font = PrinterPara.fontU
        Try
            If (FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                PrinterPara.fontU = FontDialog1.Font()
                txtData.Font = PrinterPara.fontU
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The ValueChanged handlers write edits into PrinterPara as they happen, so at closing time
    ''' PrinterPara may already hold values that were never saved; closing any way other than
    ''' Button5 calls ReadPrintConfig.
    ''' </summary>
    Private Sub Frm_Printer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If ClickOK = False Then
            ReadPrintConfig()
        End If
    End Sub
    Private Sub Frm_Printer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        Combo_Print.Items.Clear()
        Dim Indexi As Boolean = False
        Dim tmp As Integer
        Dim index As Integer
        Dim Printer As String

        ' tmp counts the items added so far, so index ends as the list position of the printer
        ' whose name equals the stored one; if several match, the last one wins.
        For Each Printer In Printing.PrinterSettings.InstalledPrinters
            Combo_Print.Items.Add(Printer)
            If Printer.ToString = PrinterPara.打印机名称 Then
                Indexi = True
                index = tmp
            End If
            tmp = tmp + 1
        Next
        ' With no stored match the first printer is taken; with no printers installed nothing is
        ' selected and Combo_Print.Text stays empty, which Button1 and Button7 check for.
        If Combo_Print.Items.Count > 0 Then
            If Indexi = True Then
                Combo_Print.SelectedIndex = index
            Else
                Combo_Print.SelectedIndex = 0
            End If
        End If

        ' Setting a NumericUpDown outside its Minimum..Maximum range, or ComboBox1 to an index it
        ' lacks, throws, so stored values must fit the designer ranges; isLoad is still False, so
        ' none of these assignments redraws.
        NumPageWidth.Value = PrinterPara.纸张宽度
        NumPageHeight.Value = PrinterPara.纸张高度
        NumBarcodeTop.Value = PrinterPara.二维码上边距
        NumBarcodeLeft.Value = PrinterPara.二维码左边距
        NumStrTop.Value = PrinterPara.字串上边距
        NumStrLeft.Value = PrinterPara.字串左边距
        NumStrRowledge.Value = PrinterPara.字串行间距
        NumericUpDown1.Value = PrinterPara.打印张数
        numBarCodeSize.Value = PrinterPara.二维码大小
        ComboBox1.SelectedIndex = PrinterPara.纠错率
        txtData.Font = PrinterPara.fontU

        ' The name is read back from the combo, so a stored printer that is no longer installed is
        ' replaced by whichever one is selected.
        PrinterPara.打印机名称 = Combo_Print.Text
        Print_BarCode.PrinterSettings.DefaultPageSettings.PrinterSettings.PrinterName = PrinterPara.打印机名称
        ' PaperSize is in hundredths of an inch, so the default 170 by 58 makes a 1.7 by 0.58 inch
        ' label, while DrawBarCode uses the same numbers as pixels for the preview.
        Dim ts As New _
            System.Drawing.Printing.PaperSize("p", PrinterPara.纸张宽度, PrinterPara.纸张高度)
        Print_BarCode.DefaultPageSettings.PaperSize = ts
        txtData.Text = BarCode
        ' isLoad is set only once every control holds its value, and the first preview is then
        ' drawn explicitly because the handlers were skipped.
        isLoad = True
        DrawBarCode()
        Print_BarCode.PrinterSettings.Copies = PrinterPara.打印张数
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The page width is stored under My.Settings.纸张长度 and the height under My.Settings.纸张宽度, so
    ''' any code that reads them back has to pair them the same way.
    ''' </summary>
    Sub SaveConfig()
        My.Settings.打印机名称 = PrinterPara.打印机名称
        My.Settings.纸张长度 = PrinterPara.纸张宽度
        My.Settings.纸张宽度 = PrinterPara.纸张高度
        My.Settings.二维码上边距 = PrinterPara.二维码上边距
        My.Settings.二维码左边距 = PrinterPara.二维码左边距
        My.Settings.字串上边距 = PrinterPara.字串上边距
        My.Settings.字串左边距 = PrinterPara.字串左边距
        My.Settings.字串行间距 = PrinterPara.字串行间距
        My.Settings.打印张数 = PrinterPara.打印张数
        My.Settings.二维码大小 = PrinterPara.二维码大小
        My.Settings.纠错率 = PrinterPara.纠错率
        My.Settings.fontName = PrinterPara.fontName
        My.Settings.fontSize = PrinterPara.fontSize
        My.Settings.fontBolid = PrinterPara.fontBolid
        My.Settings.Save()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DrawBarCode()
    End Sub
    ''' <summary>
    ''' Encodes txtData's text as a byte-mode QR code at scale 2, then draws the preview on a white
    ''' canvas the size of the page: the code scaled to a numBarCodeSize square at the barcode
    ''' offsets, an "IMEI:" label to its right, and the text in two lines of two six-character
    ''' groups. Any exception is shown in a message box.
    ''' </summary>
    Private Sub DrawBarCode()
        Try
            Dim encoder As New ThoughtWorks.QRCode.Codec.QRCodeEncoder()
            encoder.QRCodeEncodeMode = QRCodeEncoder.ENCODE_MODE.BYTE
            encoder.QRCodeScale = 2
            encoder.QRCodeVersion = 0
            ' The combo index is passed as the error correction level, so the order of ComboBox1's
            ' items has to match the encoder's order of levels.
            encoder.QRCodeErrorCorrect = ComboBox1.SelectedIndex
            encoder.QRCodeBackgroundColor = System.Drawing.Color.White
            encoder.QRCodeForegroundColor = System.Drawing.Color.Black
            image = encoder.Encode(txtData.Text())
            PictureBox1.Width = CInt(NumPageWidth.Value)
            PictureBox1.Height = CInt(NumPageHeight.Value)
            Dim image2 As Bitmap = New Bitmap(PictureBox1.Width, PictureBox1.Height)
            Dim g As Graphics = Graphics.FromImage(image2)
            ' The old bitmap is captured before the new code is shown, so it can be disposed
            ' afterwards.
            Dim oldCode As Image = PictureBox2.Image
            g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality
            g.Clear(Color.White)
            '填充背景
            g.DrawImage(image, New RectangleF(NumBarcodeLeft.Value, NumBarcodeTop.Value, numBarCodeSize.Value, numBarCodeSize.Value))

            ' The text is forced to 24 characters: longer input is cut and shorter input is padded
            ' with '*'. For example, "123456789012345" becomes "123456789012345*********", which
            ' gives the lines "123456 789012" and "345*** ******".
            Dim tmpStr As String = Trim(txtData.Text())
            Dim tmpLen As Integer = tmpStr.Length
            Dim tmpLine As String
            If tmpLen > 24 Then
                tmpStr = Mid(tmpStr, 1, 24)
            ElseIf tmpLen < 24 Then
                tmpStr = Mid(tmpStr + New String("*"c, 24), 1, 24)
            End If

            ' The text starts to the right of the code; with the defaults the label's x is 44 + 6
            ' + 8 = 58, and the value lines add fontU.Size * 4 (7.5 * 4 = 30), so they start at
            ' 88, leaving room for the label.
            g.DrawString("IMEI:", PrinterPara.fontU, System.Drawing.Brushes.Black, (numBarCodeSize.Value + NumStrLeft.Value + NumBarcodeLeft.Value), NumStrTop.Value)
            tmpLine = Mid(tmpStr, 1, 6) & " " & Mid(tmpStr, 7, 6)
            g.DrawString(tmpLine, PrinterPara.fontU, System.Drawing.Brushes.Black, (PrinterPara.fontU.Size * 4 + CSng(numBarCodeSize.Value) + CSng(NumStrLeft.Value) + CSng(NumBarcodeLeft.Value)), NumStrTop.Value)

            tmpLine = Mid(tmpStr, 13, 6) & " " & Mid(tmpStr, 19, 6)
            ' The second line sits one font height plus NumStrRowledge, minus one, below
            ' NumStrTop; for example, a font height of 12 with spacing 0 and top 3 gives y = 14.
            g.DrawString(tmpLine, PrinterPara.fontU, System.Drawing.Brushes.Black, (PrinterPara.fontU.Size * 4 + CSng(numBarCodeSize.Value) + CSng(NumStrLeft.Value) + CSng(NumBarcodeLeft.Value)), ((New Decimal(PrinterPara.fontU.Height) + NumStrRowledge.Value) - 1 + NumStrTop.Value))

            g.Dispose()
            ' The old preview is disposed only after the new one has been assigned, so the
            ' PictureBox never holds a disposed bitmap.
            Dim oldPreview As Image = PictureBox1.Image
            PictureBox1.Image = image2
            If oldPreview IsNot Nothing Then oldPreview.Dispose()
            PictureBox2.Image = image
            ' The old code is disposed only when it differs from the new one, which stays alive in
            ' the image field for printing.
            If oldCode IsNot Nothing AndAlso oldCode IsNot image Then oldCode.Dispose()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' This and the handlers below it do nothing until Load has finished; after that each writes
    ''' its value into PrinterPara and redraws. Page size changes here leave Print_BarCode's paper
    ''' size alone, and Button1 and Combo_Print rebuild it from the controls.
    ''' </summary>
    Private Sub NumPageWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumPageWidth.ValueChanged
        If isLoad Then
            PrinterPara.纸张宽度 = Convert.ToInt32(NumPageWidth.Value)
            DrawBarCode()
        End If
    End Sub
    Private Sub NumPageHeight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumPageHeight.ValueChanged
        If isLoad Then
            PrinterPara.纸张高度 = Convert.ToInt32(NumPageHeight.Value)
            DrawBarCode()
        End If
    End Sub
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumBarcodeTop.ValueChanged
        If isLoad Then
            PrinterPara.二维码上边距 = Convert.ToInt32(NumBarcodeTop.Value)
            DrawBarCode()
        End If
    End Sub

    Private Sub NumericUpDown4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumBarcodeLeft.ValueChanged
        If isLoad Then
            PrinterPara.二维码左边距 = Convert.ToInt32(NumBarcodeLeft.Value)
            DrawBarCode()
        End If
    End Sub

    Private Sub NumericUpDown5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumStrTop.ValueChanged
        If isLoad Then
            PrinterPara.字串上边距 = Convert.ToInt32(NumStrTop.Value)
            DrawBarCode()
        End If
    End Sub
    Private Sub NumericUpDown6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumStrLeft.ValueChanged
        If isLoad Then
            PrinterPara.字串左边距 = Convert.ToInt32(NumStrLeft.Value)
            DrawBarCode()
        End If
    End Sub

    Private Sub NumericUpDown7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumStrRowledge.ValueChanged
        If isLoad Then
            PrinterPara.字串行间距 = Convert.ToInt32(NumStrRowledge.Value)
            DrawBarCode()
        End If
    End Sub
    ''' <summary>
    ''' This runs for each page of a preview or print; image is the bitmap from the last DrawBarCode
    ''' call, so it matches txtData only as it was at the last redraw.
    ''' </summary>
    Private Sub Print_BarCode_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles Print_BarCode.PrintPage
        PrinterBarCode(image, txtData.Text(), e)
    End Sub
    ''' <summary>
    ''' Refuses to preview without a printer, then rebuilds the paper size from the current controls
    ''' before showing the preview dialog.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Combo_Print.Text = "" Then
            MsgBox(Info(info_Text.请选择打印机), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        PrinterPara.打印机名称 = Combo_Print.Text
        Print_BarCode.PrinterSettings.DefaultPageSettings.PrinterSettings.PrinterName = PrinterPara.打印机名称
        Dim ts As New _
            System.Drawing.Printing.PaperSize("p", Convert.ToInt32(NumPageWidth.Value), Convert.ToInt32(NumPageHeight.Value))
        Print_BarCode.DefaultPageSettings.PaperSize = ts
        ' Under Mono the preview leaves its own print controller on the document; Print needs the earlier one.
        Dim controller = Print_BarCode.PrintController
        Using pp As New PrintPreviewDialog()
            pp.Document = Print_BarCode
            pp.ShowDialog()
        End Using
        Print_BarCode.PrintController = controller
    End Sub

    ''' <summary>
    ''' This is skipped during Load; afterwards it points the document at the chosen printer and
    ''' reapplies the paper size, which the page size handlers do not do.
    ''' </summary>
    Private Sub Combo_Print_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo_Print.SelectedIndexChanged
        If isLoad Then
            PrinterPara.打印机名称 = Combo_Print.Text
            Print_BarCode.PrinterSettings.DefaultPageSettings.PrinterSettings.PrinterName = PrinterPara.打印机名称
            Dim ts As New _
                System.Drawing.Printing.PaperSize("p", Convert.ToInt32(NumPageWidth.Value), Convert.ToInt32(NumPageHeight.Value))
            Print_BarCode.DefaultPageSettings.PaperSize = ts
        End If
    End Sub
    ''' <summary>
    ''' Prints straight to the chosen printer with the document's current settings: copies come from
    ''' NumericUpDown1, and paper size from the last Load, printer change or preview.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If Combo_Print.Text = "" Then
            MsgBox(Info(info_Text.请选择打印机), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        Print_BarCode.Print()
    End Sub
    ''' <summary>
    ''' Sets the dialog's captions for Simplified or Traditional Chinese; any other Common.Language
    ''' value gets English.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.简体中文 Then
            Me.Text = "打印设置"
            GroupBox2.Text = "打印设置"
            GroupBox3.Text = "打印机"
            Label12.Text = "打印机"
            Label14.Text = "纸张大小"
            Label8.Text = "打印张数"
            GroupBox4.Text = "二维码"
            Label9.Text = "大小"
            Label3.Text = "上边距"
            Label4.Text = "左边距"
            Label10.Text = "纠错率"
            GroupBox5.Text = "字串"
            Label5.Text = "上边距"
            Label6.Text = "左边距"
            Label7.Text = "行间距"
            Button1.Text = " 打印预览"
            Button7.Text = "打印"
            Button4.Text = "字体设置"
            Button3.Text = "恢复默认值"
            GroupBox1.Text = "二维码显示"
            Button2.Text = "生成二维码"
            Button5.Text = "确定"
            Button6.Text = "退出"
        ElseIf Common.Language = Common._Language.繁体中文 Then
            Me.Text = "打印設置"
            GroupBox2.Text = "打印設置"
            GroupBox3.Text = "打印機"
            Label12.Text = "打印機"
            Label14.Text = "紙張大小"
            Label8.Text = "打印張數"
            GroupBox4.Text = "二維碼"
            Label9.Text = "大小"
            Label3.Text = "上邊距"
            Label4.Text = "左邊距"
            Label10.Text = "糾錯率"
            GroupBox5.Text = "字串"
            Label5.Text = "上邊距"
            Label6.Text = "左邊距"
            Label7.Text = "行間距"
            Button1.Text = " 打印預覽"
            Button7.Text = "打印"
            Button4.Text = "字體設置"
            Button3.Text = "恢復默認值"
            GroupBox1.Text = "二維碼顯示"
            Button2.Text = "生成二維碼"
            Button5.Text = "確定"
            Button6.Text = "退出"
        Else
            Me.Text = "Print Setup"
            GroupBox2.Text = "Print Setup"
            GroupBox3.Text = "Printer"
            Label12.Text = "Printer"
            Label14.Text = "Paper Size"
            Label8.Text = "Quantity"
            GroupBox4.Text = "QR Code"
            Label9.Text = "Size"
            Label3.Text = "Top"
            Label4.Text = "Left"
            Label10.Text = "ErrCorrect"
            GroupBox5.Text = "Word"
            Label5.Text = "Top"
            Label6.Text = "Left"
            Label7.Text = "Spacing"
            Button1.Text = "Preview"
            Button7.Text = "Print"
            Button4.Text = "Font"
            Button3.Text = "Defaults"
            GroupBox1.Text = "QR Code"
            Button2.Text = "Creat a QR code"
            Button5.Text = "OK"
            Button6.Text = "Quit"
        End If
    End Sub
    ''' <summary>
    ''' Unlike the other numeric handlers, this one also updates the document's copy count, so a
    ''' direct print uses the new number.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        If isLoad Then
            PrinterPara.打印张数 = Convert.ToInt32(NumericUpDown1.Value)
            Print_BarCode.PrinterSettings.Copies = PrinterPara.打印张数
            DrawBarCode()
        End If
    End Sub

    ''' <summary>
    ''' The size is stored as the raw Decimal, without the Int32 conversion the other fields get.
    ''' </summary>
    Private Sub NumericUpDown2_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numBarCodeSize.ValueChanged
        If isLoad Then
            PrinterPara.二维码大小 = numBarCodeSize.Value
            DrawBarCode()
        End If
    End Sub

    ''' <summary>
    ''' A new correction level changes the encoded code, so the preview is regenerated.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If isLoad Then
            PrinterPara.纠错率 = ComboBox1.SelectedIndex
            DrawBarCode()
        End If
    End Sub
End Class
