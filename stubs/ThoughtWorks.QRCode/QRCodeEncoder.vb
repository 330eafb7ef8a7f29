' Stand-in for ThoughtWorks.QRCode's QRCodeEncoder (not served by any registry here), with the
' members NorleNix's Frm_Printer uses. The encoding itself is done by the QRCoder package.
Namespace Codec
    Public Class QRCodeEncoder
        Public Enum ENCODE_MODE
            ALPHA_NUMERIC
            NUMERIC
            [BYTE]
        End Enum

        ''' <summary>Error-correction level; the values are QRCoder's L, M, Q, H.</summary>
        Public Enum ERROR_CORRECTION
            L
            M
            Q
            H
        End Enum

        ''' <summary>QRCoder picks the mode from the text itself.</summary>
        Public Property QRCodeEncodeMode As ENCODE_MODE = ENCODE_MODE.BYTE
        ''' <summary>Pixels per module.</summary>
        Public Property QRCodeScale As Integer = 4
        ''' <summary>0 picks the smallest version that holds the text.</summary>
        Public Property QRCodeVersion As Integer = 0
        Public Property QRCodeErrorCorrect As ERROR_CORRECTION = ERROR_CORRECTION.M
        Public Property QRCodeBackgroundColor As Color = Color.White
        Public Property QRCodeForegroundColor As Color = Color.Black

        ''' <summary>The QR symbol of content, without a quiet zone.</summary>
        Public Function Encode(content As String) As Bitmap
            Using gen As New QRCoder.QRCodeGenerator()
                Dim data = gen.CreateQrCode(content, CType(QRCodeErrorCorrect, QRCoder.QRCodeGenerator.ECCLevel), False, False,
                                            QRCoder.QRCodeGenerator.EciMode.Default, If(QRCodeVersion <= 0, -1, QRCodeVersion))
                ' The matrix holds the symbol inside a quiet zone, which is left out here.
                Dim size = 17 + 4 * data.Version
                Dim q = (data.ModuleMatrix.Count - size) \ 2
                Dim bmp As New Bitmap(size * QRCodeScale, size * QRCodeScale)
                For y = 0 To bmp.Height - 1
                    For x = 0 To bmp.Width - 1
                        bmp.SetPixel(x, y, If(data.ModuleMatrix(q + y \ QRCodeScale)(q + x \ QRCodeScale), QRCodeForegroundColor, QRCodeBackgroundColor))
                    Next
                Next
                Return bmp
            End Using
        End Function
    End Class
End Namespace
