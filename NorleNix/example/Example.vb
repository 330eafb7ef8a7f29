' A short host for the NorleNix dialogs and helpers: each command does the host's part of one job.
'   curve FILE.xml          add a curve, then modify the first one, and save the file
'   pic132 IN|- OUT.bmp     edit a 132x64 picture and save it; pic240 for 240x128
'   print IMEI              set up and print an IMEI label
'   tcp PORT [START COUNT [ADDRESS=VALUE ...]]
'                           write the given registers of the device at 127.0.0.1:PORT, then read
'                           registers from it, async and sync
Module Example
    <STAThread>
    Sub Main(args As String())
        Application.EnableVisualStyles()
        Select Case If(args.Length > 0, args(0), "")
            Case "curve" : Curve(args(1))
            Case "pic132" : Picture(New Frm_EditPic, args(1), args(2))
            Case "pic240" : Picture(New Frm_EditPic95, args(1), args(2))
            Case "print"
                ReadPrintConfig()
                BarCode = args(1)
                Using f As New Frm_Printer
                    f.ShowDialog()
                End Using
            Case "tcp" : Tcp(CInt(args(1)), If(args.Length > 2, CUShort(args(2)), 0US), If(args.Length > 3, CUShort(args(3)), 4US), args.Skip(4).ToArray())
            Case Else
                Console.Error.WriteLine("usage: NorleNixExample curve FILE | pic132 IN OUT | pic240 IN OUT | print IMEI | tcp PORT [START COUNT [ADDRESS=VALUE ...]]")
                Environment.Exit(2)
        End Select
    End Sub

    ''' <summary>The curve node of the given type, as the dialogs expect it in selectCurve.</summary>
    Function SelectCurveAt(type As Integer, node As XmlNode) As _SelectCurve
        Dim c As New _SelectCurve With {.CurveNode = node, .CurveNameNode = node("Name"), .CurvePointNode = node("Point"),
                                        .CurveTypeNode = node.ParentNode, .CurveType = type}
        c.PointXY = c.CurvePointNode.ChildNodes.Cast(Of XmlNode).Select(Function(i)
                                                                             Dim xy = i.InnerText.Trim("("c, ")"c).Split(","c)
                                                                             Return New Point(CInt(xy(0)), CInt(xy(1)))
                                                                         End Function).ToArray()
        Return c
    End Function

    Sub Curve(file As String)
        If IO.File.Exists(file) Then xmlDoc.Load(file) Else xmlDoc.LoadXml("<Curve/>")
        Dim parents = {"Curve/TempCurve", "Curve/PressCurve", "Curve/LevelCurve"}
        For Each p In parents
            GetNode(xmlDoc, p)
        Next
        selectCurve = Nothing
        Using f As New frm_AddCurve
            f.ShowDialog()
        End Using
        For t = 0 To 2
            Dim first = GetNode(xmlDoc, parents(t)).SelectSingleNode("CurveNode")
            If first IsNot Nothing Then
                selectCurve = SelectCurveAt(t, first)
                Using f As New frm_ModifyCurve
                    f.ShowDialog()
                End Using
                Exit For
            End If
        Next
        If ifTipSave Then xmlDoc.Save(file)
    End Sub

    Sub Picture(editor As Form, input As String, output As String)
        ModDefine.selectPic = If(input = "-", Nothing, New Bitmap(input))
        If editor.ShowDialog() = DialogResult.OK Then ModDefine.selectPic.Save(output, Imaging.ImageFormat.Bmp)
        editor.Dispose()
    End Sub

    Sub Tcp(port As Integer, start As UShort, count As UShort, writes As String())
        Dim client As New TCPClient("127.0.0.1", port)
        Dim connected As New Threading.ManualResetEvent(False)
        AddHandler client.OnRetrunInfo, Sub(id, fun, code) If code = TCPClient.InfoNum.Ok_Connect Then connected.Set()
        client.Connect()
        If Not connected.WaitOne(3000) Then
            Console.Error.WriteLine("no connection")
            Environment.Exit(1)
        End If
        ' Synchronous writes (function 6): the frame carries the value where a read carries the count; the device echoes it.
        For Each w In writes
            Dim kv = w.Split("="c)
            Dim echo() As Byte = Nothing
            If Not (client.WriteSyncData(CUShort(kv(0)), CUShort(kv(1)), 6) AndAlso client.ReadSyncData(echo)) Then Console.Error.WriteLine("write failed: " & w)
        Next
        ' Asynchronous: a Modbus read frame sent as a hex text line; the reply is raw bytes.
        client.WriteAsyncData(New Byte() {0, 3, 0, 0, 0, 6, 0, 3, CByte(start >> 8), CByte(start And &HFF), CByte(count >> 8), CByte(count And &HFF)})
        Dim until = Date.Now.AddSeconds(3)
        While Not client.ReadSuccess AndAlso Date.Now < until
            Threading.Thread.Sleep(20)
        End While
        Console.WriteLine("async: " & SharedFun.ByteArray2HexString(client.ReadData.Take(9 + count * 2).ToArray()))
        ' Synchronous: a binary frame; ReadSyncData returns the register bytes.
        Dim data() As Byte = Nothing
        If client.WriteSyncData(start, count, 3) AndAlso client.ReadSyncData(data) Then
            For i = 0 To count - 1
                Dim reg = CUShort(data(i * 2) * 256 + data(i * 2 + 1))
                Console.WriteLine($"register {start + i}: {reg} = {SharedFun.GetMonitorValue(reg, 1)}")
            Next
        End If
        client.DisConnect()
    End Sub
End Module
