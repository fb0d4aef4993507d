Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class ModbusTCP


#Region "私有变量定义"
    ''' <summary>
    ''' The one socket that every send and receive path uses. Connect replaces it and Dispose closes
    ''' it and sets it to Nothing, so after DisConnect the Connected property reports False.
    ''' </summary>
    Private tcpAsyCl As Socket
    Private tcpSyncBuffer() As Byte
    Private _connected As Boolean = False
    Private _ip As String
    Private _port As UInt16 = 502
    Private write_data() As Byte
    ''' <summary>
    ''' Buffer for the reply. Each request path resizes it to the reply length it expects before it
    ''' starts receiving, and OnReceive or OnReceiveRaw then reads the reply out of it.
    ''' </summary>
    Private tcpSyncClBuffer(256) As Byte
    ''' <summary>
    ''' Reply layout, chosen from the function code by the write and read methods. ReadByteLen is
    ''' the total number of bytes to receive, StartByte is the offset where the payload begins and
    ''' DataByteLen is how many payload bytes are copied out. dcNum keeps the unpadded length while
    ''' encryption pads ReadByteLen.
    ''' </summary>
    Private ReadByteLen As UInt16 = 2, StartByte As UInt16 = 9, DataByteLen As UInt16 = 2, dcNum As UInt16 = 2
    Private _timeout As UInt16 = 1000
    Private Shared connectDone As New ManualResetEvent(False)
#End Region
#Region "自定义事件"
    '自定义点事件
    Public Delegate Sub RetrunInfo(id As UInt16, funNum As Byte, ErrorNum As Byte)
    ''' <summary>
    ''' Raised with an id, a function code and an InfoNum value. For the asynchronous paths it is
    ''' raised from the socket callback threads, so handlers must not assume they run on the
    ''' caller's thread.
    ''' </summary>
    Public Event OnRetrunInfo As RetrunInfo
    Public AsynConnecting As Boolean = False
    ''' <summary>
    ''' The receive callbacks fill ReadData. Callers poll ReadSuccess, which is True only after a
    ''' full, matching reply has been copied into ReadData.
    ''' </summary>
    Public ReadData() As Byte
    Public ReadSuccess As Boolean = False
    Public RecTimes As Byte = 0

#End Region

#Region "自定义枚举"
    ''' <summary>
    ''' These are the values passed as the third argument of CallReturnInfo; for example 3 means not
    ''' connected or the connect failed, and 5 means a receive failed.
    ''' </summary>
    Public Enum InfoNum
        Ok_Connect = 0
        Err_IP = 1
        Err_ConTimeout = 2
        Err_ConErr = 3
        Err_SendFail = 4
        Err_ReadFail = 5
    End Enum

#End Region


#Region "TCPClient连接"
    Public Sub New(ip As String, port As UInt16)
        _ip = ip
        _port = port
    End Sub

    Public ReadOnly Property Connected() As Boolean
        Get
            If tcpAsyCl IsNot Nothing Then
                Return tcpAsyCl.Connected
            Else
                Return False
            End If
        End Get
    End Property

    ''' <summary>
    ''' 通信超时时间设置
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Timeout() As UInt16
        Get
            Return _timeout
        End Get
        Set(ByVal value As UInt16)
            ' The value is in milliseconds. Connect applies it only when it creates the socket, so
            ' a change made after connecting takes effect on the next Connect.
            _timeout = value
        End Set
    End Property

    ''' <summary>
    ''' 连接
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Connect() As Boolean
        Try
            Dim targetIPAddress As IPAddress = Nothing
            If Not IPAddress.TryParse(_ip, targetIPAddress) Then
                ' Invalid IPAddress
                CallReturnInfo(&HFF, &HFF, 1)
                Return False
            End If


            ' The previous socket is closed before a new one is made, so a reconnect does not
            ' leave the old connection open.
            If tcpAsyCl IsNot Nothing Then
                tcpAsyCl.Close()
            End If
            tcpAsyCl = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)

            ' These timeouts bound the synchronous Send and Receive calls used by WriteSyncData
            ' and ReadSyncData; they do not bound the Begin* calls.
            tcpAsyCl.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.SendTimeout, _timeout)
            tcpAsyCl.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReceiveTimeout, _timeout)

            Dim ipe As New IPEndPoint(targetIPAddress, _port)
            ' AsynConnecting stays True until ConnectCallback runs. Returning True only means the
            ' attempt has started; the result arrives through OnRetrunInfo as InfoNum 0 (success)
            ' or 3 (failure).
            AsynConnecting = True
            tcpAsyCl.BeginConnect(ipe, AddressOf ConnectCallback, tcpAsyCl)
            Return True
        Catch ex As Exception
            _connected = False
            Return False
        End Try
    End Function

    Private Sub ConnectCallback(ByVal ar As IAsyncResult)
        AsynConnecting = False
        ' Retrieve the socket from the state object.
        Dim client As Socket = DirectCast(ar.AsyncState, Socket)

        ' Complete the connection.
        If client.Connected Then
            CallReturnInfo(&HFF, &HFF, 0)
            client.EndConnect(ar)
        Else
            ' On failure, EndConnect is still called to finish the asynchronous operation, and the
            ' exception it throws is swallowed because the failure has already been reported.
            CallReturnInfo(&H1, &HFF, 3)
            Try
                If client IsNot Nothing Then
                    client.EndConnect(ar)
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' 调用点自定义错误事件
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overridable Sub CallReturnInfo(id As UInt16, funNum As Byte, InfoNum As Byte)
        RaiseEvent OnRetrunInfo(id, funNum, InfoNum)
    End Sub

    ''' <summary>
    ''' 创建modbus通信头
    ''' </summary>
    ''' <param name="id">命令ID
    ''' </param>
    ''' <param name="startAddress">起始地址</param>
    ''' <param name="length">点长度</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateReadHeader(id As UInt16, startAddress As UInt64, length As UInt16, FunNum As Byte, Optional ByVal dataBuf() As Byte = Nothing) As Byte()
        Dim i As Integer
        Dim tcpSend() As Byte
        If dataBuf IsNot Nothing Then
            ' When dataBuf is given, the caller supplies the unit and PDU bytes. The last two
            ' bytes of dataBuf are dropped and the MBAP length byte counts what remains. For
            ' example, a 10-byte dataBuf gives a 14-byte frame with a length of 8. Only the low
            ' length byte is written.
            ReDim tcpSend(6 + dataBuf.Length - 2 - 1)
            tcpSend(0) = CByte(id >> 8)
            tcpSend(1) = CByte(id And &HFF)
            tcpSend(2) = 0
            tcpSend(3) = 0
            tcpSend(4) = 0
            tcpSend(5) = CByte(dataBuf.Length - 2)
            For i = 0 To (dataBuf.Length - 2 - 1)
                tcpSend(6 + i) = dataBuf(i)
            Next
        Else
            ' Without dataBuf this builds a standard 12-byte request: the transaction id, protocol
            ' id 0, length 6, unit 0, the function code, then the start address and the count,
            ' each big-endian.
            ReDim tcpSend(11)
            tcpSend(0) = CByte(id >> 8)
            tcpSend(1) = CByte(id And &HFF)
            tcpSend(2) = 0
            tcpSend(3) = 0
            tcpSend(4) = 0
            tcpSend(5) = 6
            tcpSend(6) = 0
            tcpSend(7) = FunNum
            tcpSend(8) = CByte(startAddress >> 8)
            tcpSend(9) = CByte(startAddress And &HFF)
            tcpSend(10) = CByte(length >> 8)
            tcpSend(11) = CByte(length And &HFF)
        End If

        Return tcpSend
    End Function

    ''' <summary>
    ''' 写同步数据命令
    ''' </summary>
    ''' <param name="startAddress">起始地址</param>
    ''' <param name="length">点个数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function WriteSyncData(startAddress As UInt16, length As UInt16, FunNum As Byte) As Boolean
        If Not (tcpAsyCl Is Nothing) AndAlso tcpAsyCl.Connected Then
            ' The function code doubles as the transaction id, so the reply's first two bytes echo
            ' it.
            write_data = CreateReadHeader(FunNum, startAddress, length, FunNum)
            Try
                tcpAsyCl.Send(write_data, write_data.Length, SocketFlags.None)
                Return True
            Catch ex As Exception
                CallReturnInfo(FunNum, FunNum, 4)
                Return False
            End Try
        Else
            _connected = False
            CallReturnInfo(&H2, FunNum, 3)
            Return False
        End If
    End Function

    ''' <summary>
    ''' 读同步数据
    ''' </summary>
    ''' <param name="inData"></param>
    ''' <remarks></remarks>
    Public Function ReadSyncData(ByRef inData() As Byte) As Boolean
        ' write_data must already hold a request sent by WriteSyncData. For example, function 3
        ' reading 10 registers has write_data(11)=10, which gives 29 bytes to receive and 20
        ' payload bytes from offset 9 (after the 7 MBAP bytes, the function code and the byte
        ' count). Only the low byte of the count is used.
        Select Case write_data(7)
            Case &H3
                ReadByteLen = write_data(11) * 2 + 9
                StartByte = 9
                DataByteLen = write_data(11) * 2
            Case &H6
                ' A write-single reply echoes the request in 12 bytes; the two bytes at offset 10
                ' are the written value.
                ReadByteLen = 12
                StartByte = 10
                DataByteLen = 2
            Case &H5
                ReadByteLen = 12
                StartByte = 10
                DataByteLen = 2
            Case &H9, &HA
                ReadByteLen = write_data(11) * 2 + 9
                StartByte = 6
                DataByteLen = 2
            Case Else
                ReadByteLen = write_data(11) * 2 + 9
                StartByte = 9
                DataByteLen = write_data(11) * 2
        End Select

        If Not (tcpAsyCl Is Nothing) AndAlso tcpAsyCl.Connected Then
            Try
                ReDim tcpSyncClBuffer(ReadByteLen - 1)
                Dim got As Integer = 0
                ' The loop is needed because Receive can return fewer bytes than requested. A
                ' return of 0 means the peer closed, and it is turned into an exception so it
                ' takes the read-failure path.
                While got < tcpSyncClBuffer.Length
                    Dim n As Integer = tcpAsyCl.Receive(tcpSyncClBuffer, got, tcpSyncClBuffer.Length - got, SocketFlags.None)
                    If n = 0 Then
                        Throw New SocketException(CInt(SocketError.ConnectionReset))
                    End If
                    got += n
                End While
                ReDim inData(DataByteLen - 1)
                Array.Copy(tcpSyncClBuffer, StartByte, inData, 0, inData.Length)
                Return True
            Catch ex As Exception
                CallReturnInfo(write_data(7), write_data(7), 5)
                Return False
            End Try
        Else
            _connected = False
            ' The id &H21 tells a not-connected read apart from the &H2 that WriteSyncData
            ' reports.
            CallReturnInfo(&H21, write_data(7), 3)
            Return False
        End If
    End Function

    ''' <summary>
    ''' SendFunNum is kept so that OnReceive can check that reply byte 7 echoes the function code
    ''' that was sent.
    ''' </summary>
    Private SendFunNum As UInt16
    ''' <summary>
    ''' recOffset counts the bytes gathered across the chained OnReceive calls for the current
    ''' request.
    ''' </summary>
    Private recOffset As Integer = 0
    ''' <summary>
    ''' 写异步操作
    ''' </summary>
    ''' <param name="startAddress"></param>
    ''' <param name="length"></param>
    ''' <remarks></remarks>
    Public Sub WriteAsyncData(ByVal startAddress As UInt64, ByVal length As UInt16, ByVal FunNum As Byte, Optional ByVal dataBuf() As Byte = Nothing)
        ' ReadSuccess is cleared first so a poller does not mistake the previous reply's flag for
        ' this one.
        ReadSuccess = False
        If Not (tcpAsyCl Is Nothing) AndAlso tcpAsyCl.Connected Then
            SendFunNum = FunNum
            write_data = CreateReadHeader(FunNum, startAddress, length, FunNum, dataBuf)
            Try
                ' Stale bytes are drained first so that the reply to this request starts at offset
                ' 0 of the buffer and the offsets below line up.
                While tcpAsyCl.Available <> 0 '将接收缓冲区的历史数据进行剔除
                    Dim availableLen As Integer = tcpAsyCl.Available
                    Dim poll(availableLen - 1) As Byte
                    tcpAsyCl.Receive(poll)
                End While
                Dim encodeData() As Byte = write_data
                If Common.isEncrypted Then
                    encodeData = NativeMethods.encode(encodeData)
                End If
                tcpAsyCl.BeginSend(encodeData, 0, encodeData.Length, SocketFlags.None, New AsyncCallback(AddressOf OnSend), tcpAsyCl)
                ' This table differs from ReadSyncData. Function 4 is sized like 3, 9 expects a
                ' fixed 14-byte reply, and &HA sizes from write_data(12). For example,
                ' write_data(12)=4 gives 17 bytes to receive and 11 payload bytes starting at
                ' offset 6.
                Select Case write_data(7)
                    Case &H3, &H4
                        ReadByteLen = write_data(11) * 2 + 9
                        StartByte = 9
                        DataByteLen = write_data(11) * 2
                    Case &H5, &H6
                        ReadByteLen = 12
                        StartByte = 10
                        DataByteLen = 2
                    Case &H9
                        ReadByteLen = 14
                        StartByte = 6
                        DataByteLen = 6
                    Case &HA
                        ReadByteLen = write_data(12) + 13
                        StartByte = 6
                        DataByteLen = write_data(12) + 7
                    Case Else
                        ReadByteLen = write_data(11) * 2 + 9
                        StartByte = 9
                        DataByteLen = write_data(11) * 2
                End Select
                dcNum = ReadByteLen
                If Common.isEncrypted Then
                    ' This matches the padding in encode. For example, 29 plain bytes become
                    ' (29\16+1)*16 = 48, and 32 also becomes 48 because at least one byte of
                    ' padding is always added.
                    ReadByteLen = (ReadByteLen \ 16 + 1) * 16 '返回数据中的有效数据量
                End If
                ReDim tcpSyncClBuffer(ReadByteLen - 1)
                For j As Integer = 0 To ReadByteLen - 1
                    tcpSyncClBuffer(j) = 0
                Next
                RecTimes = 0
                recOffset = 0
                ' Only the first read is started here. OnReceive chains further reads until the
                ' expected length or the header's length has arrived.
                tcpAsyCl.BeginReceive(tcpSyncClBuffer, 0, tcpSyncClBuffer.Length, SocketFlags.Partial,
                                      AddressOf OnReceive, tcpAsyCl)

            Catch ex As Exception
                ' After a send or receive error on a dropped socket, it reconnects but does not
                ' resend the request; the caller has to issue it again after the connect event.
                If Not tcpAsyCl.Connected Then
                    Debug.Print(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString + "重新链接TCP")
                    Connect()
                Else
                    CallReturnInfo(&HFF, &HFF, 4)
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' 写异步操作（原始数据，不加 Modbus 报文头，用于云服务器通讯）。
    ''' 应答与请求等长，收到后放入 ReadData，ReadSuccess 置 True；等待应答期间 ReadData 为全 0。
    ''' </summary>
    ''' <param name="dataBuf"></param>
    ''' <remarks></remarks>
    Public Sub WriteAsyncData(ByVal dataBuf() As Byte)
        ReadSuccess = False
        If Not (tcpAsyCl Is Nothing) AndAlso tcpAsyCl.Connected Then
            Try
                While tcpAsyCl.Available <> 0 '将接收缓冲区的历史数据进行剔除
                    Dim poll(tcpAsyCl.Available - 1) As Byte
                    tcpAsyCl.Receive(poll)
                End While
                ' ReadData is pre-sized to the request length, and it stays zero-filled until the
                ' reply arrives.
                ReDim ReadData(dataBuf.Length - 1)
                ReDim tcpSyncClBuffer(dataBuf.Length - 1)
                tcpAsyCl.BeginSend(dataBuf, 0, dataBuf.Length, SocketFlags.None, New AsyncCallback(AddressOf OnSend), tcpAsyCl)
                ' One read only. Whatever arrives in that first read becomes the reply, even if it
                ' is shorter than the request.
                tcpAsyCl.BeginReceive(tcpSyncClBuffer, 0, tcpSyncClBuffer.Length, SocketFlags.None, AddressOf OnReceiveRaw, tcpAsyCl)
            Catch ex As Exception
                CallReturnInfo(&HFF, &HFF, 4)
            End Try
        End If
    End Sub

    Private Sub OnReceiveRaw(result As IAsyncResult)
        Try
            Dim client As Socket = DirectCast(result.AsyncState, Socket)
            Dim n As Integer = client.EndReceive(result)
            ' A read of zero bytes (the peer closed) leaves ReadSuccess False without raising an
            ' event.
            If n > 0 Then
                Dim data(n - 1) As Byte
                Array.Copy(tcpSyncClBuffer, data, n)
                ReadData = data
                ReadSuccess = True
            End If
        Catch ex As Exception
            ReadSuccess = False
            CallReturnInfo(&HFF, &HFF, 5)
        End Try
    End Sub

    Private Sub OnSend(result As IAsyncResult)
        Try
            DirectCast(result.AsyncState, Socket).EndSend(result)
        Catch ex As Exception
            ' Send failures on both asynchronous paths are reported here as InfoNum 4. The pending
            ' receive is left to fail or time out on its own.
            CallReturnInfo(&HFF, &HFF, 4)
        End Try
    End Sub

    Private Sub OnReceive(result As IAsyncResult)
        Dim client As Socket = DirectCast(result.AsyncState, Socket)
        Dim n As Integer = 0
        Try
            n = client.EndReceive(result)
            If n > 0 Then recOffset += n
            ' A reply shorter than expected (an exception reply) ends at the length in its header.
            If n > 0 AndAlso recOffset < tcpSyncClBuffer.Length AndAlso (Common.isEncrypted OrElse recOffset < 6 OrElse
                                                                         recOffset < 6 + tcpSyncClBuffer(4) * 256 + tcpSyncClBuffer(5)) Then
                ' The next read appends at recOffset. Unencrypted replies stop early once 6 header
                ' bytes plus the MBAP length field have arrived. For example, an exception reply
                ' with a length of 3 ends at 9 bytes even when 29 were expected.
                client.BeginReceive(tcpSyncClBuffer, recOffset, tcpSyncClBuffer.Length - recOffset, SocketFlags.None,
                                    AddressOf OnReceive, client)
                Return
            End If
        Catch ex As Exception
            ' An exception is treated the same as a zero-byte read, so both give InfoNum 5.
            n = 0
        End Try
        If n <= 0 Then
            ReadSuccess = False
            CallReturnInfo(&HFF, &HFF, 5)
        Else
            If Common.isEncrypted Then
                ReadByteLen = dcNum '返回数据中的有效数据量
                ' decode trims its output to dcNum, the plain reply length worked out before
                ' padding, so the offsets below apply unchanged.
                tcpSyncClBuffer = NativeMethods.decode(tcpSyncClBuffer, ReadByteLen)
            End If
            ' Byte 7 is the reply's function code. A Modbus exception reply sets its high bit, so
            ' it fails this check and leaves ReadSuccess False without raising an event.
            If SendFunNum <> tcpSyncClBuffer(7) Then
                ReadSuccess = False
            Else
                ReDim ReadData(DataByteLen - 1)
                Array.Copy(tcpSyncClBuffer, StartByte, ReadData, 0, ReadData.Length)
                ReadSuccess = True
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Shutdown is tried only while the socket is connected, and its errors are ignored. Afterwards
    ''' the socket is Nothing, so later writes see no connection until Connect builds a new socket.
    ''' </summary>
    Public Sub DisConnect()
        Dispose()
    End Sub

#Region "释放串口资源"

    Protected Sub Dispose()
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
