' Stand-in for the controller's links, the ways the program reaches it:
'   Modbus TCP on 127.0.0.1: MBAP header (transaction id, protocol, length, unit) and the PDU;
'   RTU frames (address, PDU, CRC-16 low byte first) on a serial port, e.g. one end of a socat
'   pseudo-terminal pair, and on a loopback TCP port for the USB_HID_4000N stand-in, which sends
'   each report as two length bytes (high first) and the frame.
' With Encrypted, every frame is SM4-encoded both ways as the program's NativeMethods does it
' (same placeholder key; a frame of n bytes travels as (n \ 16 + 1) * 16 bytes).
Imports System.IO
Imports System.IO.Ports
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class Links

    Private ReadOnly Memory As Bank
    Private ReadOnly Encrypted As Boolean
    Private ReadOnly Listeners As New List(Of TcpListener)
    Private ReadOnly Clients As New List(Of TcpClient)
    Private Port As SerialPort
    Private Serial As Stream
    Private Shared ReadOnly Key(15) As Byte

    Public Sub New(ByVal Memory As Bank, ByVal Encrypted As Boolean)
        Me.Memory = Memory
        Me.Encrypted = Encrypted
    End Sub

    ''' <summary>
    ''' Serves Modbus TCP on Address (127.0.0.1, or another loopback address such as 127.0.0.2) at
    ''' TcpPort (0 picks a free port). Returns the port.
    ''' </summary>
    Public Function ListenTcp(ByVal TcpPort As Integer, Optional ByVal Address As String = "127.0.0.1") As Integer
        Return Listen(TcpPort, AddressOf ServeTcp, IPAddress.Parse(Address))
    End Function

    ''' <summary>
    ''' Serves the USB stand-in's RTU reports on 127.0.0.1 at UsbPort (0 picks a free port).
    ''' Returns the port.
    ''' </summary>
    Public Function ListenUsb(ByVal UsbPort As Integer) As Integer
        Return Listen(UsbPort, AddressOf ServeUsb, IPAddress.Loopback)
    End Function

    Private Function Listen(ByVal TcpPort As Integer, ByVal Serve As Action(Of TcpClient), ByVal Address As IPAddress) As Integer
        Dim Server As New TcpListener(Address, TcpPort)
        Server.Start()
        SyncLock Listeners
            Listeners.Add(Server)
        End SyncLock
        Start(Sub()
                  Try
                      While True
                          Dim Client As TcpClient = Server.AcceptTcpClient()
                          SyncLock Clients
                              Clients.Add(Client)
                          End SyncLock
                          Start(Sub() Serve(Client))
                      End While
                  Catch ex As Exception
                  End Try
              End Sub)
        Return CType(Server.LocalEndpoint, IPEndPoint).Port
    End Function

    ''' <summary>
    ''' Serves RTU frames on the serial port PortName. A path (e.g. /tmp/ttyDEV, a pseudo-terminal
    ''' that socat set raw) is opened as a file: Mono's SerialPort can't open a pseudo-terminal,
    ''' which has no modem lines. A port name (COM3) is opened as a SerialPort at BaudRate.
    ''' </summary>
    Public Sub OpenSerial(ByVal PortName As String, ByVal BaudRate As Integer)
        If PortName.StartsWith("/") Then
            Serial = New FileStream(PortName, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
        Else
            Port = New SerialPort(PortName, BaudRate, Parity.None, 8, StopBits.One)
            Port.Open()
            Serial = Port.BaseStream
        End If
        Start(Sub() ServeSerial(PortName))
    End Sub

    Public Sub [Stop]()
        SyncLock Listeners
            For Each Server As TcpListener In Listeners
                Server.Stop()
            Next
            Listeners.Clear()
        End SyncLock
        SyncLock Clients
            For Each Client As TcpClient In Clients
                Client.Close()
            Next
            Clients.Clear()
        End SyncLock
        If Serial IsNot Nothing Then Serial.Close()
        If Port IsNot Nothing Then Port.Close()
    End Sub

    Private Shared Sub Start(ByVal Work As ThreadStart)
        Dim T As New Thread(Work)
        T.IsBackground = True
        T.Start()
    End Sub

    Private Sub ServeTcp(ByVal Client As TcpClient)
        Dim Link As String = "tcp " & Client.Client.LocalEndPoint.ToString() & " from " & Client.Client.RemoteEndPoint.ToString()
        Bank.Log(Link, "connected")
        Try
            Dim Stream As NetworkStream = Client.GetStream()
            While True
                Dim Frame() As Byte
                If Encrypted Then
                    Dim First() As Byte = ReadBytes(Stream, 16)
                    Dim Plain() As Byte = DecodeFirstBlock(First)
                    Dim Total As Integer = 6 + Plain(4) * 256 + Plain(5)
                    Frame = Decode(Join(First, ReadBytes(Stream, (Total \ 16 + 1) * 16 - 16)), Total)
                Else
                    Dim Header() As Byte = ReadBytes(Stream, 6)
                    Frame = Join(Header, ReadBytes(Stream, Header(4) * 256 + Header(5)))
                End If
                Dim Pdu(Frame.Length - 8) As Byte
                Array.Copy(Frame, 7, Pdu, 0, Pdu.Length)
                Dim Answer() As Byte = Memory.Answer(Pdu, True, Link)
                Dim Reply() As Byte = Join(New Byte() {Frame(0), Frame(1), 0, 0, CByte((Answer.Length + 1) >> 8), CByte((Answer.Length + 1) And &HFF), Frame(6)}, Answer)
                If Encrypted Then Reply = Encode(Reply)
                Stream.Write(Reply, 0, Reply.Length)
            End While
        Catch ex As Exception
        End Try
        Bank.Log(Link, "closed")
        Client.Close()
    End Sub

    Private Sub ServeUsb(ByVal Client As TcpClient)
        Dim Link As String = "usb " & Client.Client.RemoteEndPoint.ToString()
        Bank.Log(Link, "connected")
        Try
            Dim Stream As NetworkStream = Client.GetStream()
            While True
                Dim Head() As Byte = ReadBytes(Stream, 2)
                Dim Report As New List(Of Byte)(ReadBytes(Stream, Head(0) * 256 + Head(1)))
                Dim Reply() As Byte = RtuReply(TakeRtuFrame(Report), Link)
                If Reply Is Nothing Then Continue While
                Dim Out() As Byte = Join(New Byte() {CByte(Reply.Length >> 8), CByte(Reply.Length And &HFF)}, Reply)
                Stream.Write(Out, 0, Out.Length)
            End While
        Catch ex As Exception
        End Try
        Bank.Log(Link, "closed")
        Client.Close()
    End Sub

    Private Sub ServeSerial(ByVal PortName As String)
        Dim Link As String = "serial " & PortName
        Dim Pending As New List(Of Byte)
        Dim Buffer(511) As Byte
        Bank.Log(Link, "open")
        Try
            While True
                Dim n As Integer = Serial.Read(Buffer, 0, Buffer.Length)
                If n = 0 Then Exit While
                Pending.AddRange(Buffer.Take(n))
                Dim Frame() As Byte = TakeRtuFrame(Pending)
                While Frame IsNot Nothing
                    Dim Reply() As Byte = RtuReply(Frame, Link)
                    ' A frame with a wrong CRC drops what came with it, so the next frame starts clean.
                    If Reply Is Nothing Then Pending.Clear() Else Serial.Write(Reply, 0, Reply.Length) : Serial.Flush()
                    Frame = TakeRtuFrame(Pending)
                End While
            End While
        Catch ex As Exception
        End Try
        Bank.Log(Link, "closed")
    End Sub

    ''' <summary>
    ''' Takes one whole RTU frame (decoded when Encrypted) from the front of Pending, or Nothing
    ''' while it is incomplete. The frame length follows from the function code: 10 bytes for
    ''' function 9, 9 and the count byte for 10, 8 for the others.
    ''' </summary>
    Private Function TakeRtuFrame(ByVal Pending As List(Of Byte)) As Byte()
        Dim Plain() As Byte
        If Encrypted Then
            If Pending.Count < 16 Then Return Nothing
            Plain = DecodeFirstBlock(Pending)
        Else
            If Pending.Count < 7 AndAlso Not (Pending.Count >= 2 AndAlso Pending(1) <> 10) Then Return Nothing
            Plain = Pending.ToArray()
        End If
        Dim Length As Integer = 8
        If Plain(1) = 9 Then Length = 10
        If Plain(1) = 10 Then Length = 9 + Plain(6)
        Dim Sent As Integer = If(Encrypted, (Length \ 16 + 1) * 16, Length)
        If Pending.Count < Sent Then Return Nothing
        Dim Frame() As Byte = Pending.Take(Sent).ToArray()
        Pending.RemoveRange(0, Sent)
        If Encrypted Then Frame = Decode(Frame, Length)
        Return Frame
    End Function

    ''' <summary>
    ''' The reply to one RTU frame: its address byte, the reply PDU and the CRC (encoded when
    ''' Encrypted), or Nothing when the frame's CRC is wrong.
    ''' </summary>
    Private Function RtuReply(ByVal Frame() As Byte, ByVal Link As String) As Byte()
        If Frame Is Nothing Then Return Nothing
        Dim Crc As UShort = Crc16(Frame, Frame.Length - 2)
        If Frame(Frame.Length - 2) <> (Crc And &HFF) OrElse Frame(Frame.Length - 1) <> (Crc >> 8) Then
            Bank.Log(Link, "CRC error: " & BitConverter.ToString(Frame))
            Return Nothing
        End If
        Dim Pdu(Frame.Length - 4) As Byte
        Array.Copy(Frame, 1, Pdu, 0, Pdu.Length)
        Dim Reply() As Byte = Join(New Byte() {Frame(0)}, Memory.Answer(Pdu, False, Link), New Byte() {0, 0})
        Crc = Crc16(Reply, Reply.Length - 2)
        Reply(Reply.Length - 2) = CByte(Crc And &HFF)
        Reply(Reply.Length - 1) = CByte(Crc >> 8)
        Return If(Encrypted, Encode(Reply), Reply)
    End Function

    ''' <summary>
    ''' Modbus CRC-16 (seed &amp;HFFFF, reflected polynomial &amp;HA001) of the first Count bytes;
    ''' it travels low byte first.
    ''' </summary>
    Public Shared Function Crc16(ByVal Data() As Byte, ByVal Count As Integer) As UShort
        Dim Crc As Integer = &HFFFF
        For i As Integer = 0 To Count - 1
            Crc = Crc Xor Data(i)
            For b As Integer = 0 To 7
                Crc = If((Crc And 1) = 1, (Crc >> 1) Xor &HA001, Crc >> 1)
            Next
        Next
        Return CUShort(Crc)
    End Function

    Private Shared Function Encode(ByVal Data() As Byte) As Byte()
        Dim Out((Data.Length \ 16 + 1) * 16 - 1) As Byte
        encode_fun(CUShort(Data.Length), Key, Data, Out)
        Return Out
    End Function

    Private Shared Function Decode(ByVal Data() As Byte, ByVal Length As Integer) As Byte()
        Dim Out(Length - 1) As Byte
        decode_fun(CUShort(Data.Length), Key, Data, Out)
        Return Out
    End Function

    ''' <summary>
    ''' The 16 plain bytes of the first block of a longer frame, which tell the frame's length.
    ''' decode_fun takes the last plain byte as padding; a block of padding alone (the code of an
    ''' empty frame) put behind the first block keeps all of its 16 bytes.
    ''' </summary>
    Private Shared Function DecodeFirstBlock(ByVal Data As IEnumerable(Of Byte)) As Byte()
        Return Decode(Join(Data.Take(16).ToArray(), Encode(New Byte() {})), 16)
    End Function

    Private Shared Function ReadBytes(ByVal Stream As Stream, ByVal Count As Integer) As Byte()
        Dim Buffer(Count - 1) As Byte
        Dim Done As Integer = 0
        While Done < Count
            Dim n As Integer = Stream.Read(Buffer, Done, Count - Done)
            If n = 0 Then Throw New EndOfStreamException()
            Done += n
        End While
        Return Buffer
    End Function

    Private Shared Function Join(ByVal ParamArray Parts()() As Byte) As Byte()
        Return Parts.SelectMany(Function(p) p).ToArray()
    End Function

End Class
