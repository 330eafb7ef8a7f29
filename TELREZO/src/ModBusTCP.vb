' Implements a Modbus TCP client on a raw socket. Connect starts an asynchronous connect, and
' status and errors go out through the OnRetrunInfo event, with an InfoNum code as the third
' argument. Each request frame is built by CreateReadHeader and kept in write_data. ReadSyncData
' and the asynchronous receive both read that frame's function code and quantity to size the
' expected reply and to find where its payload starts. Callers connect first, then either pair
' WriteSyncData with ReadSyncData, or call WriteAsyncData and poll ReadSuccess and ReadData.
' Dispose closes and drops the socket, after which the write and read methods take their
' not-connected branch.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading


Public Class ModbusTCP

    '注册实体的构造函数，对实体进行基本的初始化
    Public Sub New(ip As String, port As UShort)
        _ip = ip
        _port = port
    End Sub
    Private tcpAsyCl As Socket
    Private Shared connectDone As New ManualResetEvent(False)
    ''' <summary>
    ''' Shared by every instance, so setting Timeout on one client changes it for all. The value is
    ''' in milliseconds and is applied to send and receive only when Connect creates the socket.
    ''' </summary>
    Private Shared _timeout As UShort = 1000

    ''' <summary>
    ''' Values match the third argument passed to CallReturnInfo: 0 connected, 1 bad IP, 3 connect
    ''' failure or no live socket, 4 send failure, 5 read failure. Value 2 is not raised in this
    ''' class.
    ''' </summary>
    Public Enum InfoNum
        Ok_Connect '建立连接OK
        Err_IP 'IP错误
        Err_ConTimeout '连接超时
        Err_ConErr '建设连接错误
        Err_SendFail '发送失败
        Err_ReadFail '读取失败
    End Enum

    Public Delegate Sub RetrunInfo(id As UShort, funNum As Byte, ErrorNum As Byte) '回传信息
    '通讯返回事件
    Public Event OnRetrunInfo As RetrunInfo



#Region "属性"
    ''' <summary>
    ''' 连接状态
    ''' </summary>
    ''' <returns></returns>
    Public ReadOnly Property Connected As Boolean
        Get
            ' Reports the socket's own state, which reflects its most recent operation, and False
            ' once Dispose has released the socket.
            If tcpAsyCl IsNot Nothing Then
                Connected = tcpAsyCl.Connected
            Else
                Connected = False
            End If
        End Get
    End Property
    Private _connected As Boolean = False '连接状态
    Private _ip As String '设备IP
    Private _port As UShort = 502 '设备port
    Public Property Timeout As UShort
        Get
            Return _timeout
        End Get
        Set(value As UShort)
            _timeout = value
        End Set
    End Property
#End Region

#Region "TCPclient连接"
    ''' <summary>
    ''' 连接
    ''' </summary>
    ''' <returns></returns>
    Public Function Connect() As Boolean
        Dim converted As IPAddress = Nothing
        Try
            ' An IP string that does not parse reports code 1, with id and function 255, and no
            ' socket is opened.
            If Not IPAddress.TryParse(_ip, converted) Then

                '1.无效IP
                CallReturnInfo(255, 255, 1)
                Return False
            End If
            ' Each call creates a new socket and stores it in tcpAsyCl, which every other method
            ' reads.
            tcpAsyCl = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            tcpAsyCl.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.SendTimeout, _timeout)
            tcpAsyCl.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReceiveTimeout, _timeout)
            Dim ep As New IPEndPoint(converted, _port)
            ' AsynConnecting stays True until ConnectCallback runs, so callers can tell an attempt
            ' is pending. The outcome arrives through OnRetrunInfo, not through this function's
            ' return value.
            AsynConnecting = True
            tcpAsyCl.BeginConnect(ep, New AsyncCallback(AddressOf ConnectCallback), tcpAsyCl)


        Catch ex As Exception
            _connected = False
            Return False
        End Try
    End Function

    '连接回调
    Private Sub ConnectCallback(ByVal ar As IAsyncResult)
        AsynConnecting = False
        ' Uses the socket passed as state to BeginConnect rather than the field, which a later
        ' Connect may have replaced.
        Dim skt As Socket = CType(ar.AsyncState, Socket)
        ' Success raises code 0 before EndConnect. Failure raises code 3 with id 1, and still
        ' calls EndConnect to complete the operation, ignoring the exception it throws.
        If skt.Connected Then
            '建立连接OK
            CallReturnInfo(255, 255, 0)

            skt.EndConnect(ar)
        Else
            CallReturnInfo(1, 255, 3)
            Try
                If skt IsNot Nothing Then
                    skt.EndConnect(ar)
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Overridable, so a subclass can handle status codes before the event is raised.
    ''' </summary>
    Protected Overridable Sub CallReturnInfo(id As UShort, funNum As Byte, InfoNum As Byte)
        RaiseEvent OnRetrunInfo(id, funNum, InfoNum)
    End Sub
#End Region

#Region "Modbus TCP 读功能码"
    ''' <summary>
    ''' The last frame sent by either write method. Readers take its function code from index 7 and
    ''' the quantity's low byte from index 11, so a write must come before any read.
    ''' </summary>
    Private write_data() As Byte
    ''' <summary>
    ''' 创建Read数据的帧(功能码3、4)
    ''' </summary>
    ''' <param name="startAddress">起始地址</param>
    ''' <param name="length">长度</param>
    Private Function CreateReadHeader(id As UShort, startAddress As UShort, length As UShort, FunNum As Byte) As Byte()
        ' Builds a 12-byte request: the 7-byte MBAP header (transaction id, protocol 0, length 6,
        ' unit 0), then function code, start address and quantity, each big-endian. Example: id 3,
        ' start &H0100, length 10 gives 00 03 00 00 00 06 00 03 01 00 00 0A.
        Dim data(11) As Byte
        '事务处理标识
        data(0) = CType(id >> 8, Byte)
        data(1) = CType(id And &HFF, Byte)
        '协议标识符号 固定为0x0000
        data(2) = CType(0 >> 8, Byte)
        data(3) = CType(0 And &HFF, Byte)
        ''长度-----后面总的字节数(高位在前低位在后)
        data(4) = CType(0 >> 8, Byte)
        ' 6 counts the bytes after this field: unit id, function code, two address bytes and two
        ' quantity bytes.
        data(5) = CType(6 And &HFF, Byte)

        '*********************以下固定 6 个字节
        ''从站地址
        data(6) = CType(0, Byte)
        ''功能码 (&H03 read &H04 read &H10 write)
        data(7) = FunNum '03 read  04 read 06 write
        ''需要读取数据的起始地址
        data(8) = CType(startAddress >> 8, Byte)
        data(9) = CType(startAddress And &HFF, Byte)
        ''读取数据长度
        data(10) = CType(length >> 8, Byte)
        data(11) = CType(length And &HFF, Byte)

        Return data
    End Function
#End Region


#Region "同步写入"
    ''' <summary>
    '''写入modbus tcp读16个寄存器的一帧,解包时需要避开
    ''' </summary>
    ''' <param name="startAddress"></param>
    ''' <param name="length"></param>
    ''' <param name="FunNum">功能码</param>
    Public Function WriteSyncData(startAddress As UShort, length As UShort, FunNum As Byte) As Boolean

        If tcpAsyCl IsNot Nothing AndAlso tcpAsyCl.Connected Then

            ' The function code is also passed as the transaction id, so bytes 0 and 1 of every
            ' frame carry it.
            write_data = CreateReadHeader(FunNum, startAddress, length, FunNum)
            Try
                ' Only the request is sent here; the reply stays in the socket until ReadSyncData
                ' receives it.
                tcpAsyCl.Send(write_data, write_data.Length, SocketFlags.None)
                Return True
            Catch ex As Exception
                ' A failed send raises code 4, with both id and function set to the function code.
                Call CallReturnInfo(FunNum, FunNum, 4)
                Return False
            End Try
        Else
            _connected = False
            ' Without a live socket, code 3 is raised with id 2.
            Call CallReturnInfo(2, FunNum, 3)
            Return False
        End If

    End Function

    ''' <summary>
    ''' Holds the whole expected reply; it is resized to ReadByteLen before each receive.
    ''' </summary>
    Private tcpSyncClBuffer(256) As Byte
    Private ReadByteLen As Byte = 2 '返回数量
    Private StartByte As Byte = 9     '数据起始位
    Private DataByteLen As Byte = 2   '返回数据的长度
    Public Function ReadSyncData(ByRef inData() As Byte) As Boolean
        ' Sizes the reply from the request. Function 3, and any code not listed, expects 9 header
        ' bytes (MBAP 7, function, byte count) plus two per register, with data from index 9.
        ' Functions 5 and 6 expect a 12-byte echo, with the value at indexes 10 and 11. Example:
        ' function 3 reading 4 registers expects 17 bytes and returns 8. ReadByteLen is a Byte, so
        ' the formula holds for counts up to 123 (2*123+9=255).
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
                ReDim tcpSyncClBuffer(0 To ReadByteLen - 1)
                Dim got As Integer = 0
                ' Keeps receiving until the full expected length arrives, since TCP may split a
                ' reply. A zero-byte read means the peer closed, and it is turned into an
                ' exception so it is reported as code 5.
                While got < tcpSyncClBuffer.Length
                    Dim n As Integer = tcpAsyCl.Receive(tcpSyncClBuffer, got, tcpSyncClBuffer.Length - got, SocketFlags.None)
                    If n = 0 Then Throw New SocketException(CInt(SocketError.ConnectionReset))
                    got += n
                End While
                ReDim inData(0 To DataByteLen - 1)
                ' Drops the header and copies only the payload into the caller's array, which is
                ' reallocated to DataByteLen.
                Array.Copy(tcpSyncClBuffer, StartByte, inData, 0, inData.Length)
                Return True
            Catch ex As Exception
                ' A receive timeout, set from Timeout in Connect, or a closed connection ends here
                ' as code 5.
                Call CallReturnInfo(write_data(7), write_data(7), 5)

                Return False
            End Try
        Else
            _connected = False
            Call CallReturnInfo(&H21, write_data(7), 3)
            Return False
        End If
    End Function


#End Region


#Region "异步写入"
    Private tcpSyncBuffer() As Byte
    ''' <summary>
    ''' Filled by OnReceive with the payload of the latest reply; its contents are meaningful only
    ''' while ReadSuccess is True.
    ''' </summary>
    Public ReadData() As Byte
    ''' <summary>
    ''' Cleared at the start of WriteAsyncData and set by OnReceive, so callers poll it after
    ''' writing.
    ''' </summary>
    Public ReadSuccess As Boolean = False

    Public AsynConnecting As Boolean = False

    Public Sub WriteAsyncData(startAddress As UShort, length As UShort, FunNum As Byte)
        ReadSuccess = False
        If tcpAsyCl IsNot Nothing AndAlso tcpAsyCl.Connected = True Then
            write_data = CreateReadHeader(FunNum, startAddress, length, FunNum)
            Try
                ' Both send and receive are started in this method. The reply size is computed
                ' after BeginSend, using the same rules as ReadSyncData.
                tcpAsyCl.BeginSend(write_data, 0, write_data.Length, SocketFlags.None, New AsyncCallback(AddressOf OnSend), tcpAsyCl)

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
                ReDim tcpSyncClBuffer(0 To ReadByteLen - 1)
                ' The reply goes into the same tcpSyncClBuffer that the synchronous path uses, so
                ' the two modes must not run at the same time.
                tcpAsyCl.BeginReceive(tcpSyncClBuffer, 0, tcpSyncClBuffer.Length, SocketFlags.None, New AsyncCallback(AddressOf OnReceive), tcpAsyCl)
            Catch ex As Exception
                ' If the failure left the socket disconnected, the socket is closed and a new
                ' asynchronous connect starts. The request itself is not retried, and ReadSuccess
                ' stays False.
                If Not tcpAsyCl.Connected Then
                    Dispose()
                    Connect()
                End If
            End Try
        End If
    End Sub

    Private Sub OnSend(result As IAsyncResult)
        Try
            ' A send that fails to complete raises code 4 with id and function 255.
            CType(result.AsyncState, Socket).EndSend(result)
        Catch ex As Exception
            CallReturnInfo(255, 255, 4)
        End Try
    End Sub

    Private Sub OnReceive(result As IAsyncResult)
        Dim got As Integer = 0
        Try
            ' An exception from EndReceive leaves got at 0, so errors and a closed connection both
            ' report code 5 and leave ReadSuccess False.
            got = CType(result.AsyncState, Socket).EndReceive(result)
        Catch ex As Exception
        End Try
        If got = 0 Then
            ReadSuccess = False
            CallReturnInfo(255, 255, 5)
        Else
            ' StartByte and DataByteLen were set by WriteAsyncData for this request.
            ReDim ReadData(0 To DataByteLen - 1)
            Array.Copy(tcpSyncClBuffer, StartByte, ReadData, 0, ReadData.Length)
            ReadSuccess = True
        End If
    End Sub


#End Region

#Region "断开...."
    Public Sub DisConnect()
        Dispose()
    End Sub
    Protected Sub Dispose()
        ' Shutdown is tried only on a connected socket, and its errors are ignored so Close always
        ' runs. Clearing the field makes Connected report False and sends take their not-connected
        ' branch.
        If tcpAsyCl IsNot Nothing Then
            If tcpAsyCl.Connected Then
                Try
                    tcpAsyCl.Shutdown(SocketShutdown.Both)
                Catch ex As Exception
                End Try
            End If
            tcpAsyCl.Close()
            tcpAsyCl = Nothing
        End If
    End Sub

#End Region
End Class
