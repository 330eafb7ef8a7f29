' Prints one label per call: ReadPrintConfig copies saved application settings into the shared
' PrinterPara structure and builds its font, and PrinterBarCode, given a page's
' PrintPageEventArgs, draws a supplied image as a square with an IMEI text block beside it.
' PrinterBarCode reads every position and the font from PrinterPara, so ReadPrintConfig must run
' first.
Imports System
Imports System.Drawing.Bitmap
Imports System.Drawing
Imports System.Drawing.Font
Imports System.Drawing.Point
Imports System.Drawing.Printing

Public Module Mod_QRcode

    Public BarCode As String '二维码串
    Public PrinterPara As _PrinterPara

    Public Structure _PrinterPara
        Dim 打印机名称 As String
        Dim 纸张宽度 As Integer
        Dim 纸张高度 As Integer
        Dim 二维码上边距 As Integer
        Dim 二维码左边距 As Integer
        Dim 字串上边距 As Integer
        Dim 字串左边距 As Integer
        Dim 字串行间距 As Integer
        Dim 打印张数 As Integer
        Dim 二维码大小 As String
        Dim 纠错率 As String
        Dim fontU As Font
        Dim fontName As String '字体名字
        Dim fontSize As Single '字体大小
        Dim fontBolid As Boolean
    End Structure

    ''' <summary>
    ''' The ID is trimmed and forced to exactly 24 characters, then printed as a label line plus two
    ''' lines of two 6-character groups.
    ''' </summary>
    Public Sub PrinterBarCode(ByVal image As Bitmap, ByVal ID As String, ByVal e As PrintPageEventArgs)
        ' 二维码大小 is a String, so it is converted to a number here and used as both the width and
        ' the height of the image.
        e.Graphics.DrawImage(image, New RectangleF(PrinterPara.二维码左边距, PrinterPara.二维码上边距, PrinterPara.二维码大小, PrinterPara.二维码大小))
        '需要补齐24个字节，后续不足的内容用*补齐
        Dim str_temp As String
        Dim str_Line As String
        str_temp = Trim(ID)
        Dim iLen As Integer
        iLen = str_temp.Length()
        ' A 30-character ID keeps only its first 24 characters.
        If iLen > 24 Then
            str_temp = Mid(str_temp, 1, 24)
        ElseIf iLen < 24 Then
            ' A 15-character ID gains 9 stars, filling it out to 24.
            str_temp = str_temp.PadRight(24, "*"c)
        End If

        ' Text starts to the right of the image: the image size plus 字串左边距 plus 二维码左边距.
        e.Graphics.DrawString("IMEI:", PrinterPara.fontU, Brushes.Black, PrinterPara.二维码大小 + PrinterPara.字串左边距 + PrinterPara.二维码左边距, PrinterPara.字串上边距)
        ' Characters 1–12 become, for example, "123456 789012".
        str_Line = Mid(str_temp, 1, 6) & " " & Mid(str_temp, 7, 6)
        ' The groups are shifted right by four times the font size, past the label.
        e.Graphics.DrawString(str_Line, PrinterPara.fontU, Brushes.Black, PrinterPara.fontU.Size * 4 + PrinterPara.二维码大小 + PrinterPara.字串左边距 + PrinterPara.二维码左边距, PrinterPara.字串上边距)
        str_Line = Mid(str_temp, 13, 6) & " " & Mid(str_temp, 19, 6)
        ' For a font height of 20, a 字串行间距 of 4 and a 字串上边距 of 10, this line is drawn at y = 33.
        e.Graphics.DrawString(str_Line, PrinterPara.fontU, Brushes.Black, PrinterPara.fontU.Size * 4 + PrinterPara.二维码大小 + PrinterPara.字串左边距 + PrinterPara.二维码左边距, PrinterPara.fontU.Height + PrinterPara.字串行间距 - 1 + PrinterPara.字串上边距)
    End Sub

    Public Sub ReadPrintConfig()
        PrinterPara.打印机名称 = My.Settings.打印机名称
        PrinterPara.纸张宽度 = My.Settings.纸张长度
        PrinterPara.纸张高度 = My.Settings.纸张宽度
        PrinterPara.二维码上边距 = My.Settings.二维码上边距
        PrinterPara.二维码左边距 = My.Settings.二维码左边距
        PrinterPara.字串上边距 = My.Settings.字串上边距
        PrinterPara.字串左边距 = My.Settings.字串左边距
        PrinterPara.字串行间距 = My.Settings.字串行间距
        PrinterPara.打印张数 = My.Settings.打印张数
        PrinterPara.二维码大小 = My.Settings.二维码大小
        PrinterPara.纠错率 = My.Settings.纠错率
        PrinterPara.fontName = My.Settings.fontName
        PrinterPara.fontSize = My.Settings.fontSize
        PrinterPara.fontBolid = My.Settings.fontBolid
        ' The font is built last because it needs the name, size and bold values read above.
        PrinterPara.fontU = New Font(PrinterPara.fontName, PrinterPara.fontSize, If(PrinterPara.fontBolid, FontStyle.Bold, FontStyle.Regular))
    End Sub

End Module
