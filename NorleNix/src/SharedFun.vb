' Formats raw 16-bit register readings for display and converts between signed, unsigned and
' split-word integer forms. GetMonitorValue is the core: it maps the marker readings 32767 and
' 32766 to "++++" and "####", and otherwise reads the word as signed and scales it by a
' decimal-point count. The temperature, pressure and level helpers wrap its result in °C/°F,
' kPa/bar/psi or % text and pass the markers through unchanged. The other shared functions handle
' bit tests and sets, hex dumps, decimal truncation or round-up, localized string lookup,
' width-unit truncation of mixed single- and double-width text, and WinForms control sizing. None
' of them keep state.
Imports System
Imports System.Net.Sockets

Public Class SharedFun
    ''' <summary>
    ''' Point is the number of implied decimal places: 1, 2 or 3 divide by 10, 100 or 1000, and any
    ''' other value prints the whole number. The word is read as two's complement through Cint16, so
    ''' raw 65526 with Point 1 gives "-1.0". OnlyValue skips the marker check, so 32767 and 32766
    ''' print as numbers.
    ''' </summary>
    Public Shared Function GetMonitorValue(ByVal monitorValue As UInt16, Optional ByVal Point As Integer = -1, Optional ByVal OnlyValue As Boolean = False) As String
        If monitorValue = 32767 And Not OnlyValue Then
            Return "++++"
        ElseIf monitorValue = 32766 And Not OnlyValue Then
            Return "####"
        ElseIf Point = 1 Then
            Return Format(CInt16(monitorValue) / 10, "0.0")
        ElseIf Point = 2 Then
            Return Format(CInt16(monitorValue) / 100, "0.00")
        ElseIf Point = 3 Then
            Return Format(CInt16(monitorValue) / 1000, "0.000")
        Else
            Return CStr(CInt16(monitorValue))
        End If
    End Function

    ''' <summary>
    ''' Same as GetMonitorValue except that the word stays unsigned: raw 65526 with Point 1 gives
    ''' "6552.6" rather than "-1.0".
    ''' </summary>
    Public Shared Function GetMonitorValueU(ByVal monitorValue As UInt16, Optional ByVal Point As Integer = -1, Optional ByVal OnlyValue As Boolean = False) As String
        If monitorValue = 32767 And Not OnlyValue Then
            Return "++++"
        ElseIf monitorValue = 32766 And Not OnlyValue Then
            Return "####"
        ElseIf Point = 1 Then
            Return Format(monitorValue / 10, "0.0")
        ElseIf Point = 2 Then
            Return Format(monitorValue / 100, "0.00")
        ElseIf Point = 3 Then
            Return Format(monitorValue / 1000, "0.000")
        Else
            Return CStr(CUInt(monitorValue))
        End If
    End Function

    ''' <summary>
    ''' Works on a value that is already text, so the marker strings pass straight through. Anything
    ''' else is parsed with CDbl, which throws for non-numeric text. Example: "125" with Point 2
    ''' gives "1.25"; with no Point the text is returned as given.
    ''' </summary>
    Public Shared Function GetCANValue(ByVal monitorValue As String, Optional ByVal Point As Integer = -1, Optional ByVal OnlyValue As Boolean = False) As String
        If monitorValue = "++++" Or monitorValue = "####" Then

            Return monitorValue
        ElseIf Point = 1 Then

            Return Format((CDbl(monitorValue) / 10), "0.0")
        ElseIf Point = 2 Then

            Return Format(CDbl(monitorValue) / 100, "0.00")
        ElseIf Point = 3 Then

            Return Format(CDbl(monitorValue) / 1000, "0.000")
        Else

            Return monitorValue
        End If
    End Function

    ''' <summary>
    ''' Celsius is the unscaled signed reading. Fahrenheit is computed from it as 32 + C * 1.8 and
    ''' printed with no decimals, so raw 25 gives "25°C , 77°F" and raw 65526 (-10) gives "-10°C ,
    ''' 14°F". Flag 1 returns Celsius only.
    ''' </summary>
    Public Shared Function GetTempValue(ByVal TempValue As UInt16, Optional ByVal Flag As Byte = 0) As String
        If Flag = 1 Then
            Return SharedFun.GetMonitorValue(TempValue) & " °C"
        ElseIf SharedFun.GetMonitorValue(TempValue) = "++++" Or SharedFun.GetMonitorValue(TempValue) = "####" Then

            Return (SharedFun.GetMonitorValue(TempValue) & "°C , " & SharedFun.GetMonitorValue(TempValue) & "°F")
        Else

            Return (SharedFun.GetMonitorValue(TempValue) & "°C , " & Format(32 + CInt16(TempValue) * 1.8, "###") & "°F")
        End If
    End Function

    ''' <summary>
    ''' kPa comes from the signed reading, while bar (kPa / 100) and psi (kPa * 0.145) use the raw
    ''' unsigned word. Raw 100 gives "100kPa , 1.00 bar , 14.50 psi". ShortFlag keeps one decimal
    ''' instead of two, and Flag 1 returns only the kPa part.
    ''' </summary>
    Public Shared Function GetPressValue(ByVal PressValue As UInt16, Optional ByVal Flag As Byte = 0, Optional ByVal ShortFlag As Boolean = False) As String
        If Flag = 1 Then

            Return SharedFun.GetMonitorValue(PressValue) & " kPa"
        ElseIf SharedFun.GetMonitorValue(PressValue) = "++++" Or SharedFun.GetMonitorValue(PressValue) = "####" Then

            Return (SharedFun.GetMonitorValue(PressValue) & "kPa , " & SharedFun.GetMonitorValue(PressValue) & " bar , " & SharedFun.GetMonitorValue(PressValue) & " psi")
        ElseIf ShortFlag = True Then

            Return (SharedFun.GetMonitorValue(PressValue) & "kPa , " & Format(PressValue / 100, "0.0") & " bar , " & Format(PressValue * 0.145, "0.0") & " psi")
        Else

            Return (SharedFun.GetMonitorValue(PressValue) & "kPa , " & Format(PressValue / 100, "0.00") & " bar , " & Format(PressValue * 0.145, "0.00") & " psi")
        End If
    End Function

    Public Shared Function GetLevelValue(ByVal LevelValue As UInt16) As String
        Return SharedFun.GetMonitorValue(LevelValue) & " %"
    End Function

    ''' <summary>
    ''' Reinterprets the 16 bits as two's complement: 32768 becomes -32768 and 65535 becomes -1.
    ''' </summary>
    Public Shared Function Cint16(ByVal Data As UInt16) As Short
        If Data >= 32768 Then

            Return CShort(Data - 65536)
        Else

            Return CShort(Data)
        End If
    End Function

    ''' <summary>
    ''' Inverse of Cint16: -1 becomes 65535.
    ''' </summary>
    Public Shared Function Cuint16(ByVal Data As Short) As UInt16
        If (Data < 0) Then

            Return CUShort(65536 + Data)
        Else

            Return CUShort(Data)
        End If
    End Function

    ''' <summary>
    ''' 32-bit counterpart of Cint16, worked in Long so the subtraction cannot overflow: 4294967295
    ''' becomes -1.
    ''' </summary>
    Public Shared Function Cint32(ByVal Data As UInteger) As Integer
        If CLng(Data) >= 2147483648 Then

            Return CInt(CLng(Data) - 4294967296)
        Else

            Return CInt(Data)
        End If
    End Function

    ''' <summary>
    ''' Inverse of Cint32. 2 ^ 32 is a Double, so -1 becomes 4294967295 by way of floating point.
    ''' </summary>
    Public Shared Function CUint32(ByVal Data As Integer) As UInteger
        If (Data < 0) Then

            Return CUInt(2 ^ 32 + Data)
        Else

            Return CUInt(Data)
        End If
    End Function
    ''' <summary>
    ''' Joins a high and a low word into a signed 32-bit value. CInt(H16) &lt;&lt; 16 wraps, so
    ''' &amp;HFFFF, &amp;HFFFF gives -1. The markers are the 32-bit forms of those in
    ''' GetMonitorValue: &amp;H7FFF, &amp;HFFFF gives "++++" and &amp;H7FFF, &amp;HFFFE gives "####"
    ''' unless OnlyValue is set.
    ''' </summary>
    Public Shared Function CU16toInt32(ByVal H16 As UInt16, ByVal L16 As UInt16, Optional ByVal OnlyValue As Boolean = False) As String
        If (CInt(H16) << 16) + L16 = Int32.MaxValue And Not OnlyValue Then

            Return "++++"
        ElseIf (CInt(H16) << 16) + L16 = Int32.MaxValue - 1 And Not OnlyValue Then

            Return "####"
        Else

            Return CStr((CInt(H16) << 16) + L16)
        End If

    End Function

    ''' <summary>
    ''' Unsigned join of two words: 1, 2 gives 65538.
    ''' </summary>
    Public Shared Function CU16toUInt32(ByVal H16 As UInt16, ByVal L16 As UInt16) As UInteger

        Return (CUInt(H16) << 16) + L16
    End Function

    ''' <summary>
    ''' Joins two bytes held in 16-bit arguments: &amp;H12, &amp;H34 gives &amp;H1234 (4660).
    ''' </summary>
    Public Shared Function CU8toUInt16(ByVal H8 As UInt16, ByVal L8 As UInt16) As UInteger

        Return (CUInt(H8) << 8) + L8
    End Function

    ''' <summary>
    ''' Returns the entry at Index from the array for the current Common.Language; Str_E serves any
    ''' language other than the two checked first. Any failure, such as an index past the end or a
    ''' missing array, yields "******" instead of an exception.
    ''' </summary>
    Public Shared Function GetLanString(ByVal Index As UInt16, ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String) As String
        Try
            If Common.Language = Common._Language.简体中文 Then
                Return Str_C(Index)
            ElseIf Common.Language = Common._Language.繁体中文 Then

                Return Str_TW(Index)
            Else

                Return Str_E(Index)
            End If
        Catch ex As Exception

            Return "******"
        End Try

    End Function

    ''' <summary>
    ''' Tests one bit. The index is taken modulo 8, so d1 = 9 tests bit 1.
    ''' </summary>
    Public Shared Function BitByteN(ByVal D As Byte, ByVal d1 As UInt16) As Boolean
        Return IIf((D >> (d1 And 7) And &H1) = 1, True, False)
    End Function

    ''' <summary>
    ''' 16-bit form of BitByteN, with the index taken modulo 16.
    ''' </summary>
    Public Shared Function BitUshortN(ByVal D As UInt16, ByVal d1 As UInt16) As Boolean
        Return IIf((D >> (d1 And 15) And &H1) = 1, True, False)
    End Function

    ''' <summary>
    ''' Each byte becomes two uppercase hex digits preceded by a space, so {1, 171} gives " 01 AB"
    ''' with a leading space. Nothing or an empty array gives an empty string.
    ''' </summary>
    Public Shared Function ByteArray2HexString(ByVal data() As Byte) As String
        Dim TemStr As String = ""
        Dim tem As String = ""

        If data IsNot Nothing AndAlso data.Length > 0 Then
            For Each value As Integer In data
                tem = Hex(value)
                If tem.Length = 1 Then tem = "0" & tem
                TemStr = TemStr & " " & tem
            Next
        End If

        Return TemStr

    End Function

    ''' <summary>
    ''' Cuts SourceNum to point decimals (0, 1 or 2) by scaling and truncating toward zero. With
    ''' Flag Add_Cut.进位, one unit in the last place is added whenever anything was cut off; any
    ''' other Flag only truncates. Example with point 1: 2.345 scales to 234, \ 10 gives 23, / 10
    ''' gives 2.3, and 进位 returns "2.4". Any other point returns CStr(SourceNum) unchanged.
    ''' </summary>
    Public Shared Function GetDoubleNum(ByVal SourceNum As Double, Optional ByVal point As Byte = 1, Optional ByVal Flag As Add_Cut = SharedFun.Add_Cut.进位) As String
        Dim temsourcenum As Double

        If point = 0 Then

            ' Fix(x * 10) \ 10 drops the fraction. Example: 3.96 gives 39 \ 10 = 3.
            temsourcenum = Fix(CDec(SourceNum) * 10) \ 10

            If Flag = SharedFun.Add_Cut.进位 Then
                ' Only positive remainders add a unit. -3.2 truncates to -3, the difference -0.2
                ' is not above zero, so "-3" is returned.
                If SourceNum - temsourcenum > 0 Then

                    Return CStr(temsourcenum + 1)
                Else

                    Return CStr(temsourcenum)
                End If
            Else

                Return CStr(temsourcenum)
            End If

        ElseIf (point = 1) Then

            temsourcenum = ((Fix(CDec(SourceNum) * 100) \ 10) / 10)

            If Flag = SharedFun.Add_Cut.进位 Then
                If SourceNum - temsourcenum > 0 Then

                    Return Format(temsourcenum + 0.1, "0.0")
                Else

                    Return Format(temsourcenum, "0.0")
                End If
            Else

                Return Format(temsourcenum, "0.0")
            End If
        ElseIf (point = 2) Then

            ' Same scheme with two decimals: 1.2345 gives 1234 \ 10 = 123, / 100 = 1.23, or 1.24
            ' with 进位.
            temsourcenum = ((Fix(CDec(SourceNum) * 1000) \ 10) / 100)

            If Flag = SharedFun.Add_Cut.进位 Then
                If SourceNum - temsourcenum > 0 Then

                    Return Format(temsourcenum + 0.01, "0.00")
                Else

                    Return Format(temsourcenum, "0.00")
                End If
            Else

                Return Format(temsourcenum, "0.00")
            End If

        Else

            Return CStr(SourceNum)
        End If

    End Function

    ''' <summary>
    ''' Returns a with bit b (modulo 16) set when Checked and cleared otherwise. For example, a = 5,
    ''' b = 1 set gives 7; a = 7, b = 0 cleared gives 6.
    ''' </summary>
    Public Shared Function BitSet(ByVal Checked As Boolean, ByVal a As UShort, ByVal b As UShort) As UInt16
        Return IIf(Checked, CUShort((CInt(CUShort(a)) Or CInt(CUShort(1 << (b And 15))))), CUShort((CInt(CUShort(a)) And Not CInt(CUShort(1 << (b And 15))))))
    End Function

    ''' <summary>
    ''' Cuts tempStr to at most byteNum width units, counting characters below code 256 as 1 and all
    ''' others as 2. A 2-unit character that would cross the limit is dropped, so "a中b" with byteNum
    ''' 2 gives "a".
    ''' </summary>
    Public Shared Function GetStrByByteNum(ByVal tempStr As String, ByVal byteNum As Integer, Optional ByVal AddSpace As Boolean = False) As String
        Dim i As Integer
        Dim Num As Integer = Len(tempStr)
        Dim Num2 As Integer = 0
        Dim str As String = ""
        For i = 0 To Num - 1
            If AscW(tempStr.Substring(i, 1)) < 256 Then
                Num2 = Num2 + 1
            Else

                Num2 = Num2 + 2
            End If
            If Num2 < byteNum Then
                str = str & tempStr.Substring(i, 1)
            ElseIf Num2 = byteNum Then
                str = str & tempStr.Substring(i, 1)
                Exit For
            Else
                Exit For
            End If
        Next
        ' Padding applies only when the loop ran out of characters below the limit; after an early
        ' exit, Num2 already includes the rejected character. For example, "ab" with byteNum 5
        ' gains three spaces.
        If AddSpace Then
            If Num2 < byteNum Then
                For i = Num2 + 1 To byteNum
                    str = str & " "
                Next
            End If
        End If

        Return str
    End Function

    ''' <summary>
    ''' Width in the same units as GetStrByByteNum: "a中" counts 3, and an empty string counts 0.
    ''' </summary>
    Public Shared Function GetStrByteNums(ByVal tempStr As String) As Integer
        Dim i As Integer, Num2 As Integer
        For i = 0 To Len(tempStr) - 1
            If AscW(tempStr.Substring(i, 1)) < 256 Then
                Num2 = Num2 + 1
            Else

                Num2 = Num2 + 2
            End If
        Next

        Return Num2
    End Function

    ''' <summary>
    ''' Widens the drop-down to fit the widest item text, adding the scroll-bar width when there are
    ''' more items than MaxDropDownItems. It never makes the list narrower than its current
    ''' DropDownWidth. If an item is not a String the loop throws, and the width found so far is
    ''' still applied. The Graphics is disposed in every case.
    ''' </summary>
    Public Shared Sub SetCombobox_DroplistWidth(ByVal Com As ComboBox)
        Dim itemWidth As Int16 = Com.DropDownWidth
        Dim width As Int16 = 0
        Dim font As System.Drawing.Font = Com.Font
        Dim g As System.Drawing.Graphics = Com.CreateGraphics()
        Dim vertScrollBarWidth As Integer = IIf((Com.Items.Count > Com.MaxDropDownItems), System.Windows.Forms.SystemInformation.VerticalScrollBarWidth, 0)

        Try
            For Each ss As String In Com.Items
                If ss IsNot Nothing Then
                    width = CType(g.MeasureString(ss.ToString().Trim(), font).Width + vertScrollBarWidth, Int16)
                    If itemWidth < width Then
                        itemWidth = width
                    End If
                End If
            Next
            Com.DropDownWidth = itemWidth
        Catch ex As Exception
            Com.DropDownWidth = itemWidth
        Finally
            g.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' sender is late-bound and must expose Text and SelectionStart, as a TextBox does. When the
    ''' text exceeds MaxByte width units, it is cut to the longest prefix that fits and the caret
    ''' moves to the end.
    ''' </summary>
    Public Shared Sub ChkTxtMaxByte(ByVal sender As Object, Optional ByVal MaxByte As Integer = 20)
        If GetStrByteNums(sender.Text) > MaxByte Then
            ' Starting at MaxByte / 2 characters is enough, because each character counts at most
            ' 2 and that prefix cannot exceed MaxByte. Example with all 2-unit characters and
            ' MaxByte 5: 2 characters count 4 and 3 count 6, so the text is cut to 2 characters.
            For i = CInt(Int(MaxByte / 2)) To MaxByte
                Dim a As Integer = GetStrByteNums(Left(sender.Text, i))
                If a = MaxByte Then
                    sender.Text = Left(sender.Text, i)
                    sender.SelectionStart = sender.Text.Length
                    Exit For
                ElseIf a > MaxByte Then
                    sender.Text = Left(sender.Text, i - 1)
                    sender.SelectionStart = sender.Text.Length
                    Exit For
                End If
            Next
        End If
    End Sub

    Public Shared Function PDVer_Date(ByVal cConName As String, ByVal cVer As UInt16, ByVal cYear As UInt16, ByVal cMonth As UInt16, ByVal cDay As UInt16) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Flag values for GetDoubleNum: 进位 adds a last-place unit when digits were cut, and any other
    ''' value truncates.
    ''' </summary>
    Enum Add_Cut
        进位
        截取

    End Enum

End Class
