Imports ModbusPeer

''' <summary>TCPClient against the device stand-in: a synchronous write, asynchronous hex-line and synchronous binary reads.</summary>
Public Class TcpTests
    <Fact>
    Public Sub ReadsTheRegistersThePeerHolds()
        ' A fresh free port for each test. The registers are filled before Start, so the reads
        ' below see 1234 and 65535.
        Dim port = FreePort()
        Dim peer As New ModbusPeerServer(port)
        peer.Registers(100) = 1234
        peer.Registers(101) = 65535
        peer.Start()
        Dim client As New NorleNix.TCPClient("127.0.0.1", port)
        Dim codes As New List(Of Byte)
        Dim connected As New Threading.ManualResetEvent(False)
        ' Code 0 from the client signals the connection. The event lets the test wait up to three
        ' seconds for it.
        AddHandler client.OnRetrunInfo, Sub(id, fun, code)
                                            codes.Add(code)
                                            If code = 0 Then connected.Set()
                                        End Sub
        client.Connect()
        Assert.True(connected.WaitOne(3000))
        ' A write (function 6) to an address above 255, echoed by the device, before the reads.
        Dim data() As Byte = Nothing
        Assert.True(client.WriteSyncData(300, 42, 6))
        ' ReadSyncData collects the device's answer to the write, after which the peer's register
        ' 300 holds 42.
        Assert.True(client.ReadSyncData(data))
        Assert.Equal(42US, peer.Registers(300))

        ' The request goes out as raw bytes and the answer arrives asynchronously, so ReadSuccess
        ' is polled every 20 ms for up to three seconds.
        client.WriteAsyncData(New Byte() {0, 3, 0, 0, 0, 6, 0, 3, 0, 100, 0, 2})
        Dim until = Date.Now.AddSeconds(3)
        While Not client.ReadSuccess AndAlso Date.Now < until
            Threading.Thread.Sleep(20)
        End While
        Assert.True(client.ReadSuccess)
        ' Past the seven-byte Modbus TCP header come function 3 and a byte count of 4, then 1234
        ' as 04 D2 and 65535 as FF FF.
        Assert.Equal({CByte(3), CByte(4), CByte(&H4), CByte(&HD2), CByte(&HFF), CByte(&HFF)}, client.ReadData.Skip(7).Take(6).ToArray())

        Assert.True(client.WriteSyncData(100, 2, 3))
        Assert.True(client.ReadSyncData(data))
        ' The synchronous read returns only the register bytes. 4 × 256 + 210 = 1234, which shows
        ' as "123.4" at one decimal place.
        Assert.Equal({CByte(&H4), CByte(&HD2), CByte(&HFF), CByte(&HFF)}, data)
        Assert.Equal("123.4", NorleNix.SharedFun.GetMonitorValue(CUShort(data(0) * 256 + data(1)), 1))
        Assert.True(client.WriteSyncData(300, 1, 3))
        Assert.True(client.ReadSyncData(data))
        ' Reading address 300 gives back the 42 written above, high byte first.
        Assert.Equal({CByte(0), CByte(42)}, data)
        client.DisConnect()
        peer.Stop()
    End Sub

    <Fact>
    Public Sub SyncReadWithoutConnectionReportsNotConnected()
        Dim client As New NorleNix.TCPClient("127.0.0.1", FreePort())
        Dim codes As New List(Of Byte)
        AddHandler client.OnRetrunInfo, Sub(id, fun, code) codes.Add(code)
        ' Without Connect, the call returns False and exactly one code, Err_ConErr, is reported.
        Assert.False(client.WriteSyncData(0, 1, 3))
        Assert.Equal({CByte(NorleNix.TCPClient.InfoNum.Err_ConErr)}, codes)
    End Sub
End Class
