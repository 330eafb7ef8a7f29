' Stand-in for the device (a Modbus-TCP gateway) that NorleNix's TCPClient talks to. It holds
' 65536 holding registers and answers Modbus-TCP requests from them: FC3/FC4 read registers, FC6
' writes one. A request comes either as a binary frame (TCPClient.WriteSyncData) or as a line of
' hex text ended by CRLF (TCPClient.WriteAsyncData); the reply is always a binary frame.
' Usage: ModbusPeer PORT [ADDRESS=VALUE ...]   (listens on 127.0.0.1 only)
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Class ModbusPeerServer
    Public ReadOnly Registers(65535) As UShort
    Private ReadOnly listener As TcpListener

    Public Sub New(port As Integer)
        listener = New TcpListener(IPAddress.Loopback, port)
    End Sub

    Public Sub Start()
        listener.Start()
        Threading.Tasks.Task.Run(Sub()
                                     While True
                                         Dim c As TcpClient
                                         Try
                                             c = listener.AcceptTcpClient()
                                         Catch
                                             Return
                                         End Try
                                         Threading.Tasks.Task.Run(Sub() Serve(c))
                                     End While
                                 End Sub)
    End Sub

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub Serve(c As TcpClient)
        Using c
            Dim s = c.GetStream()
            Dim pending As New List(Of Byte)
            Dim buf(1023) As Byte
            While True
                Dim n As Integer
                Try
                    n = s.Read(buf, 0, buf.Length)
                Catch
                    Return
                End Try
                If n <= 0 Then Return
                pending.AddRange(buf.Take(n))
                Dim frame As Byte()
                Do
                    frame = NextRequest(pending)
                    If frame IsNot Nothing Then
                        Dim reply = Answer(frame)
                        s.Write(reply, 0, reply.Length)
                    End If
                Loop While frame IsNot Nothing
            End While
        End Using
    End Sub

    ''' <summary>Takes one whole request off pending: a hex line, or a binary frame of 6 + length bytes.</summary>
    Public Shared Function NextRequest(pending As List(Of Byte)) As Byte()
        If pending.Count = 0 Then Return Nothing
        If Uri.IsHexDigit(ChrW(pending(0))) Then
            Dim eol = pending.IndexOf(10)
            If eol < 0 Then Return Nothing
            Dim line = Encoding.ASCII.GetString(pending.Take(eol).ToArray()).Trim()
            pending.RemoveRange(0, eol + 1)
            Return Enumerable.Range(0, line.Length \ 2).Select(Function(i) Convert.ToByte(line.Substring(i * 2, 2), 16)).ToArray()
        End If
        If pending.Count < 6 Then Return Nothing
        Dim total = 6 + (CInt(pending(4)) << 8 Or pending(5))
        If pending.Count < total Then Return Nothing
        Dim f = pending.Take(total).ToArray()
        pending.RemoveRange(0, total)
        Return f
    End Function

    ''' <summary>The reply frame to one request frame.</summary>
    Public Function Answer(req As Byte()) As Byte()
        Dim fc = req(7)
        Dim start = CInt(req(8)) << 8 Or req(9)
        Dim count = CInt(req(10)) << 8 Or req(11)
        Dim pdu As New List(Of Byte)
        Select Case fc
            ' FC4 here reads the same 65536 registers as FC3, whereas Modbus puts FC4 on a
            ' separate input-register table; a start plus count that runs past the table gets
            ' exception 3 here, where the protocol answers 2 for an illegal address.
            Case 3, 4
                If count < 1 OrElse count > 125 OrElse start + count > 65536 Then
                    pdu.AddRange({CByte(fc Or &H80), 3})
                Else
                    pdu.AddRange({fc, CByte(count * 2)})
                    For i = 0 To count - 1
                        pdu.Add(CByte(Registers(start + i) >> 8))
                        pdu.Add(CByte(Registers(start + i) And &HFF))
                    Next
                End If
            Case 6
                Registers(start) = CUShort(count)
                pdu.AddRange(req.Skip(7).Take(5))
            Case Else
                pdu.AddRange({CByte(fc Or &H80), 1})
        End Select
        Dim len = pdu.Count + 1
        Return New Byte() {req(0), req(1), 0, 0, CByte(len >> 8), CByte(len And &HFF), req(6)}.Concat(pdu).ToArray()
    End Function
End Class

Module Program
    Sub Main(args As String())
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: ModbusPeer PORT [ADDRESS=VALUE ...]")
            Environment.Exit(2)
        End If
        Dim peer As New ModbusPeerServer(CInt(args(0)))
        For Each a In args.Skip(1)
            Dim kv = a.Split("="c)
            peer.Registers(CInt(kv(0))) = CUShort(kv(1))
        Next
        peer.Start()
        Console.WriteLine("Modbus peer stand-in on 127.0.0.1:" & args(0))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
