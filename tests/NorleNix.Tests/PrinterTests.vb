Imports System.Drawing.Printing

''' <summary>The IMEI label: its QR code, its text and the settings the dialog keeps.</summary>
Public Class PrinterTests
    Friend Const Imei As String = "867530912345678"

    ''' <summary>
    ''' Scales the image four times and centres it on a white canvas 80 pixels wider and taller. A
    ''' 124 by 124 crop becomes 576 by 576 with a 40-pixel border. Nearest-neighbour scaling keeps
    ''' module edges sharp instead of blending them. When ZXing finds no code the result is Nothing,
    ''' so the assertion against the IMEI fails rather than throwing.
    ''' </summary>
    Friend Shared Function Decode(image As Bitmap) As String
        ' Enlarged, with a white border as the quiet zone the reader needs.
        Using padded As New Bitmap(image.Width * 4 + 80, image.Height * 4 + 80)
            Using g = Graphics.FromImage(padded)
                g.Clear(Color.White)
                g.InterpolationMode = Drawing2D.InterpolationMode.NearestNeighbor
                g.DrawImage(image, 40, 40, image.Width * 4, image.Height * 4)
            End Using
            Dim reader As New ZXing.BarcodeReader With {.Options = New ZXing.Common.DecodingOptions With {.TryHarder = True}}
            Return reader.Decode(padded)?.Text
        End Using
    End Function

    <Fact>
    Public Sub DialogDrawsTheQrAndKeepsItsSettings()
        ' Loads the stored print settings into PrinterPara before the dialog reads them.
        ReadPrintConfig()
        BarCode = Imei
        Dim qr As Bitmap = Nothing, top As Integer, level As String = Nothing
        ' The handler is registered before ShowDialog, which does not return until the form
        ' closes, so every interaction with the dialog happens inside it.
        Run(Sub()
                OnDialog("Frm_Printer", Sub(f)
                                            ' Cloned so the test keeps a bitmap of its own after
                                            ' the Using block closes and disposes the dialog.
                                            qr = CType(Ctl(Of PictureBox)(f, "PictureBox2").Image.Clone(), Bitmap)
                                            Ctl(Of NumericUpDown)(f, "NumStrTop").Value = 9
                                            ' Read right after the change and before Button5 is
                                            ' pressed, so the 9 asserted below shows PrinterPara
                                            ' follows the up-down at once.
                                            top = PrinterPara.字串上边距
                                            Ctl(Of ComboBox)(f, "ComboBox1").SelectedIndex = 3
                                            Ctl(Of Button)(f, "Button5").PerformClick()
                                        End Sub)
                Using f As New Frm_Printer
                    f.ShowDialog()
                End Using
                ClearDialogs()
            End Sub)
        Assert.Equal(Imei, Decode(qr))
        Assert.Equal(9, top)
        ' Reloading shows the values were stored and not only held in memory: index 3 of ComboBox1
        ' comes back as "3".
        ReadPrintConfig()
        Assert.Equal("3", PrinterPara.纠错率)
        Assert.Equal(9, PrinterPara.字串上边距)
        ' Returns the application settings to their defaults so this test's values don't carry
        ' into the next test.
        NorleNix.My.Settings.Reset()
    End Sub

    <Fact>
    Public Sub LabelCarriesQrAndImeiPaddedTo24()
        ReadPrintConfig()
        ' With the code at (20, 20) and size 84, it ends at 104. The 124-pixel crop below
        ' therefore holds it with a 20-pixel margin on every side.
        PrinterPara.二维码上边距 = 20
        PrinterPara.二维码左边距 = 20
        PrinterPara.二维码大小 = "84"
        ' The encoded bitmap and the IMEI go to PrinterBarCode, which draws both through a
        ' PrintPageEventArgs built on this page's Graphics, a 400 by 130 surface.
        Dim qr = New ThoughtWorks.QRCode.Codec.QRCodeEncoder With {.QRCodeScale = 4}.Encode(Imei)
        Using page As New Bitmap(400, 130)
            Using g = Graphics.FromImage(page)
                g.Clear(Color.White)
                PrinterBarCode(qr, Imei, New PrintPageEventArgs(g, New Rectangle(0, 0, 400, 130), New Rectangle(0, 0, 400, 130), New PageSettings()))
            End Using
            Using left = page.Clone(New Rectangle(0, 0, 124, 124), page.PixelFormat)
                Assert.Equal(Imei, Decode(left))
            End Using
            ' The text right of the code is drawn in black: the label is not only the code.
            Dim dark = 0
            ' Scans the 270 by 130 strip from x = 130 to the right edge, clear of the code's area.
            ' More than 50 pixels below half brightness counts as drawn text.
            For x = 130 To 399
                For y = 0 To 129
                    If page.GetPixel(x, y).GetBrightness() < 0.5 Then dark += 1
                Next
            Next
            Assert.True(dark > 50)
        End Using
    End Sub
End Class

''' <summary>Printing the label through the system's printer (the CUPS PDF printer in CI).</summary>
Public Class PrintJobTests
    <Fact>
    Public Sub PrintSendsTheLabelToThePrinter()
        ' With no printer installed, the test returns at once and passes without printing.
        If Printing.PrinterSettings.InstalledPrinters.Count = 0 Then Return
        Dim spool = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Counts the files already present, so only a PDF added by this run ends the wait below.
        Dim before = If(IO.Directory.Exists(spool), IO.Directory.GetFiles(spool).Length, 0)
        ReadPrintConfig()
        BarCode = PrinterTests.Imei
        Dim pages As New List(Of Bitmap)
        ' Preview, Print, and Preview again: the preview must not take the document's printing over.
        Dim preview = Sub(f As Form)
                          OnDialog("PrintPreviewDialog", Sub(p)
                                                             ' The preview control's rendering is captured, then
                                                             ' the preview is closed so control goes back to
                                                             ' Frm_Printer.
                                                             pages.Add(Shown(AllControls(p).OfType(Of PrintPreviewControl)().First()))
                                                             p.Close()
                                                         End Sub)
                          Ctl(Of Button)(f, "Button1").PerformClick()
                      End Sub
        Run(Sub()
                OnDialog("Frm_Printer", Sub(f)
                                            preview(f)
                                            Ctl(Of Button)(f, "Button7").PerformClick()
                                            preview(f)
                                            Ctl(Of Button)(f, "Button6").PerformClick()
                                        End Sub)
                Using f As New Frm_Printer
                    f.ShowDialog()
                End Using
                ClearDialogs()
            End Sub)
        ' Polls every 200 ms for up to 20 seconds for a new PDF. Once the deadline passes, the
        ' assert inside the loop fails with the folder path.
        Dim until = Date.Now.AddSeconds(20)
        While Not (IO.Directory.Exists(spool) AndAlso IO.Directory.GetFiles(spool, "*.pdf").Length > before)
            Assert.True(Date.Now < until, "no PDF in " & spool)
            Threading.Thread.Sleep(200)
        End While
        ' One capture per preview. Both must decode to the IMEI, including the one taken after
        ' printing.
        Assert.Equal(2, pages.Count)
        Assert.All(pages, Sub(p) Assert.Equal(PrinterTests.Imei, PrinterTests.Decode(p)))
    End Sub
End Class
