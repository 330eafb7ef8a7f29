' Wraps one TCP socket to a device and offers two exchange styles over it. Connect starts an
' asynchronous connect and does not wait for it. The outcome, like every error, is reported
' through the OnRetrunInfo event with a code from InfoNum, raised from socket callbacks as well as
' from the calling thread. The synchronous path is WriteSyncData then ReadSyncData: the write
' sends a Modbus-TCP request and keeps it in write_data, and the read uses that request's function
' code and count to size the reply and locate its data. The asynchronous path is WriteAsyncData,
' which sends bytes as a hex text line and starts a receive; OnReceive completes it by filling
' ReadData and setting ReadSuccess for callers to poll.
Imports System
Imports System.Net
Imports System.Net.Sockets

Imports System.Threading

Public Class TCPClient

#Region "定义变量"
    Private tcpAsyCl As Socket
    Private tcpSyncBuffer() As Byte
    Private _connected As Boolean = False
    Private _ip As String
    Private _port As UInt16 = 9090
    ''' <summary>
    ''' Shared by all instances and measured in milliseconds. Connect applies it only when it
    ''' creates a socket, so a change affects later connections, not an open one.
    ''' </summary>
    Shared _timeout As UInt16 = 1000
    Shared connectDone As New ManualResetEvent(False)
    Public AsynConnecting As Boolean = False
    Private write_data() As Byte
    ''' <summary>
    ''' Fixed 257-byte buffer (indexes 0 to 256) for the asynchronous receive. It is zeroed before
    ''' each request, so unused tail bytes read as zero in ReadData.
    ''' </summary>
    Private tcpSyncClBuffer(256) As Byte
    ''' <summary>
    ''' Reply size, data offset and data length for the pending synchronous request. ReadSyncData
    ''' recomputes all three from write_data on every call.
    ''' </summary>
    Private ReadByteLen As Byte = 2
    Private StartByte As Byte = 9
    Private DataByteLen As Byte = 2
    Public ReadData() As Byte
    ''' <summary>
    ''' Set False by WriteAsyncData and True by OnReceive once ReadData holds the reply; callers
    ''' poll it.
    ''' </summary>
    Public ReadSuccess As Boolean = False
    Public DataSuccess As Boolean = False

#End Region

#Region "事件定义"
    Public Delegate Sub RetrunInfo(ByVal id As UInt16, ByVal funNum As Byte, ByVal ErrorNum As Byte)
    Public Event OnRetrunInfo As RetrunInfo
#End Region

#Region "类属性"
    ''' <summary>
    ''' 获取一个值，该值指示Socket的连接状态
    ''' </summary>
    ReadOnly Property Connected() As Boolean
        Get
            ''添加异步的判断
            If tcpAsyCl IsNot Nothing Then

                ' Socket.Connected reflects only the last send, receive or connect, so a dropped
                ' peer can still show as connected until an operation fails. After DisConnect
                ' releases the socket, this returns False.
                Return tcpAsyCl.Connected
            Else

                Return False
            End If
        End Get
    End Property

    ''' <summary>
    ''' 获取或设置Socket Send和Receive的超时时间
    ''' </summary>
    Property Timeout() As UInt16
        Get
            Return _timeout
        End Get
        Set(ByVal value As UInt16)
            _timeout = value
        End Set
    End Property

#End Region

#Region "类构造和析构函数"
    ''' <summary>
    ''' 用指定的IP地址和端口号构造新的实例
    ''' </summary>
    ''' <param name="ip">IP地址</param>
    ''' <param name="port">端口号</param>
    Sub New(ByVal ip As String, ByVal port As UInt16)

        _ip = ip
        _port = port
    End Sub
#End Region


#Region "同步"
    ''' <summary>
    ''' 连接到远程主机
    ''' </summary>
    ''' <returns>是否连接成功</returns>
    Public Function Connect() As Boolean
        Try

            Dim addr As IPAddress = Nothing

            ' An unparsable address is reported as code 1 (Err_IP) with id 255, and no socket is
            ' created. Only IPv4 addresses fit the InterNetwork socket below.
            If Not IPAddress.TryParse(_ip, addr) Then
                CallReturnInfo(255, 255, 1)
                Return False
            End If


            tcpAsyCl = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)

            tcpAsyCl.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.SendTimeout, _timeout)
            tcpAsyCl.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReceiveTimeout, _timeout)
            ''异步连接
            Dim ep As IPEndPoint = New IPEndPoint(addr, _port)
            AsynConnecting = True
            ' The socket is passed as the async state so ConnectCallback completes that same
            ' socket. The callback can run on another thread, so OnRetrunInfo handlers must not
            ' assume the caller's thread.
            tcpAsyCl.BeginConnect(ep, New AsyncCallback(AddressOf ConnectCallback), tcpAsyCl)
        Catch ex As Exception
            _connected = False
            Return False

        End Try

    End Function
    ''' <summary>
    ''' On success this raises code 0 (Ok_Connect) with id 255. Otherwise it raises code 3
    ''' (Err_ConErr) with id 1 and still calls EndConnect, whose exception for the failed attempt is
    ''' ignored.
    ''' </summary>
    Private Sub ConnectCallback(ByVal ar As IAsyncResult)
        AsynConnecting = False
        Dim so As Socket = CType(ar.AsyncState, Socket)
        If so.Connected Then
            CallReturnInfo(255, 255, 0)
            so.EndConnect(ar)
        Else
            CallReturnInfo(1, 255, 3)

            Try
                If (so IsNot Nothing) Then

                    so.EndConnect(ar)
                End If
            Catch inner As Exception
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Every status code passes through here. Being Overridable, it lets a subclass handle codes
    ''' without subscribing to OnRetrunInfo.
    ''' </summary>
    Protected Overridable Sub CallReturnInfo(ByVal id As UInt16, ByVal funNum As Byte, ByVal InfoNum As Byte)
        RaiseEvent OnRetrunInfo(id, funNum, InfoNum)
    End Sub

    ''' <summary>
    ''' Values for the last argument of CallReturnInfo. The first two arguments carry an id and a
    ''' function code, with 255 used where none applies.
    ''' </summary>
    Public Enum InfoNum
        Ok_Connect = 0    ''连接成功
        Err_IP = 1    ''IP地址转换错误
        Err_ConTimeout = 2    ''连接超时
        Err_ConErr = 3    ''连接错误
        Err_SendFail = 4    ''发送失败
        Err_ReadFail = 5    ''读取失败
    End Enum

    ''' <summary>
    ''' 往socket发送缓冲区写入数据
    ''' </summary>
    ''' <param name="startAddress">起始地址，2byte</param>
    ''' <param name="length">长度，2byte</param>
    ''' <param name="FunNum">操作码</param>
    ''' <returns></returns>
    Public Function WriteSyncData(ByVal startAddress As UInt16, ByVal length As UInt16, ByVal FunNum As Byte) As Boolean
        ' Without a connected socket, nothing is sent and code 3 is raised with id 2. write_data
        ' is kept after sending because ReadSyncData reads its function code and count.
        If tcpAsyCl IsNot Nothing AndAlso tcpAsyCl.Connected Then
            ' The function code is also the transaction id, so only one request may be outstanding.
            write_data = CreateReadHeader(FunNum, startAddress, length, FunNum)
            Try
                tcpAsyCl.Send(write_data, write_data.Length, SocketFlags.None)
                Return True
            Catch ex As Exception
                Call CallReturnInfo(FunNum, FunNum, 4)
                Return False
            End Try
        Else
            _connected = False
            Call CallReturnInfo(2, FunNum, 3)
            Return False
        End If
    End Function

    ''' <summary>
    ''' A Modbus-TCP read frame: transaction id, protocol 0, length 6, unit 0, function, start and
    ''' count, e.g. id 3, start 100, count 2 gives 00 03 00 00 00 06 00 03 00 64 00 02.
    ''' </summary>
    Private Function CreateReadHeader(id As UShort, startAddress As UShort, length As UShort, FunNum As Byte) As Byte()
        Return New Byte() {CByte(id >> 8), CByte(id And &HFF), 0, 0, 0, 6, 0, FunNum,
                           CByte(startAddress >> 8), CByte(startAddress And &HFF), CByte(length >> 8), CByte(length And &HFF)}
    End Function

    ''' <summary>
    ''' 从套接字上读取一次数据
    ''' </summary>
    ''' <param name="inData">读取到的数据</param>
    ''' <returns>是否成功</returns>
    Public Function ReadSyncData(ByRef inData() As Byte) As Boolean

        ' Sizes the reply from the request in write_data, so WriteSyncData must have run first.
        ' For function 3, and any unlisted code, the reply is 9 header bytes plus 2 bytes per
        ' register from the count's low byte: count 2 gives 13 bytes with 4 data bytes at offset
        ' 9. ReadByteLen is a Byte, so counts up to 123 fit (123 * 2 + 9 = 255). Functions 5 and 6
        ' get a 12-byte frame whose last 2 bytes, at offset 10, are the data.
        Select Case write_data(7)
            Case &H3
                ReadByteLen = write_data(11) * 2 + 9
                StartByte = 9
                DataByteLen = write_data(11) * 2

            Case &H6
                ReadByteLen = 12
                StartByte = 10
                DataByteLen = 2

            Case &H5
                ReadByteLen = 12
                StartByte = 10
                DataByteLen = 2

            Case Else
                ReadByteLen = write_data(11) * 2 + 9
                StartByte = 9
                DataByteLen = write_data(11) * 2

        End Select
        If tcpAsyCl IsNot Nothing AndAlso tcpAsyCl.Connected Then

            Try
                ReDim tcpSyncBuffer(0 To ReadByteLen - 1)

                ' Each Receive blocks up to Timeout; a reply split over several segments is read
                ' until the buffer is full.
                Dim got As Integer = 0
                While got < tcpSyncBuffer.Length
                    Dim n As Integer = tcpAsyCl.Receive(tcpSyncBuffer, got, tcpSyncBuffer.Length - got, SocketFlags.None)
                    If n = 0 Then Throw New SocketException(CInt(SocketError.ConnectionReset))
                    got += n
                End While
                ' inData is replaced with a new array of exactly DataByteLen bytes. A timeout, a
                ' closed connection or an unfinished reply ends in code 5, with the function code
                ' as id.
                ReDim inData(0 To DataByteLen - 1)

                Array.Copy(tcpSyncBuffer, StartByte, inData, 0, inData.Length)
                Return True
            Catch ex As Exception
                Call CallReturnInfo(write_data(7), write_data(7), 5)
                Return False

            End Try
        Else

            ' Not connected: code 3 is raised with id 33 and the request's function code.
            _connected = False
            Call CallReturnInfo(33, write_data(7), 3)
            Return False

        End If

    End Function
#End Region

#Region "异步"
    Public Sub WriteAsyncData(ByVal dataBuf() As Byte)

        ' Cleared first so a caller polling ReadSuccess sees only the reply to this request.
        ReadSuccess = False

        If (tcpAsyCl IsNot Nothing) AndAlso tcpAsyCl.Connected Then

            Try

                ' Discards bytes already waiting, so the receive started below gets the reply to
                ' this request and not leftovers from an earlier one.
                While (tcpAsyCl.Available <> 0)

                    Dim dis_buff(0 To tcpAsyCl.Available - 1) As Byte

                    tcpAsyCl.Receive(dis_buff)
                End While

                ' Bytes go out as uppercase hex text with no separators, followed by CR LF and
                ' encoded as UTF-8: {&H01, &HAB} is sent as "01AB" then CR LF.
                Dim tmp As String = BitConverter.ToString(dataBuf).Replace("-", "")
                tmp += vbCrLf
                Dim buff() As Byte = System.Text.Encoding.UTF8.GetBytes(tmp)
                tcpAsyCl.BeginSend(buff, 0, buff.Length, SocketFlags.None, AddressOf OnSend, tcpAsyCl)
                For i As Integer = 0 To tcpSyncClBuffer.Length - 1

                    tcpSyncClBuffer(i) = 0
                Next i
                DataSuccess = False
                ' The receive is posted right after the send without waiting for it to finish. It
                ' completes with whatever has arrived by then, up to 257 bytes.
                tcpAsyCl.BeginReceive(tcpSyncClBuffer, 0, tcpSyncClBuffer.Length, SocketFlags.None, AddressOf OnReceive, tcpAsyCl)

            Catch ex As Exception
                ' If the failure left the socket disconnected, the socket is released and a fresh
                ' asynchronous Connect is started; the request itself is not resent.
                If (Not tcpAsyCl.Connected) Then

                    Dispose()
                    Connect()
                End If
            End Try

        End If

    End Sub
    Private Sub OnSend(ByVal result As IAsyncResult)
        ''发送完成
        Try
            CType(result.AsyncState, Socket).EndSend(result)
        Catch ex As Exception
            Call CallReturnInfo(255, 255, 4)
        End Try

    End Sub

    ''' <summary>
    ''' A failed EndReceive leaves got at 0 and is treated like a closed connection: ReadSuccess
    ''' stays False and code 5 is raised.
    ''' </summary>
    Private Sub OnReceive(ByVal result As IAsyncResult)
        Dim got As Integer = 0
        Try
            got = CType(result.AsyncState, Socket).EndReceive(result)
        Catch ex As Exception
        End Try
        If got = 0 Then
            ReadSuccess = False
            Call CallReturnInfo(255, 255, 5)

            Return
        End If
        ' Copies the whole 257-byte buffer, not just got bytes; the tail holds the zeros written
        ' by WriteAsyncData. ReadData is filled before ReadSuccess is set.
        ReDim ReadData(0 To tcpSyncClBuffer.Length - 1)
        Array.Copy(tcpSyncClBuffer, 0, ReadData, 0, ReadData.Length)

        ReadSuccess = True
    End Sub
#End Region

#Region "公用函数"
    Public Sub DisConnect()
        Call Dispose()
    End Sub
    ''' <summary>
    ''' Shuts down only a connected socket, ignoring errors, then closes and drops it. A second call
    ''' does nothing, and later WriteSyncData calls report code 3 until Connect runs again.
    ''' </summary>
    Protected Sub Dispose()
        If tcpAsyCl IsNot Nothing Then

            If tcpAsyCl.Connected Then

                Try

                    tcpAsyCl.Shutdown(SocketShutdown.Both)

                Catch
                End Try

            End If

            tcpAsyCl.Close()
            tcpAsyCl = Nothing
        End If

    End Sub

#End Region

End Class
