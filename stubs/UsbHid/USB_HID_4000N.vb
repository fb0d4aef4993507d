' Stand-in for the USB-HID driver class USB_HID_4000N, the program's USB link to the controller.
' No USB device exists here: each report is carried over a TCP connection on this machine to the
' stand-in device (stubs/Device, its --usb-port link). A report travels as two length bytes (high
' byte first) followed by the frame, and the device answers the same way.
' Where to connect comes from UsbHid.ini beside this dll (Host=, Port=); without the file or a key
' it is 127.0.0.1 and 5020.
Imports System.IO
Imports System.Net.Sockets

Public Class USB_HID_4000N

    Public Shared Host As String = "127.0.0.1"
    Public Shared Port As Integer = 5020
    Private Shared Link As TcpClient

    Shared Sub New()
        Dim File As String = Path.Combine(Path.GetDirectoryName(GetType(USB_HID_4000N).Assembly.Location), "UsbHid.ini")
        If Not IO.File.Exists(File) Then Return
        For Each Line As String In IO.File.ReadAllLines(File)
            Dim Parts() As String = Line.Split("="c)
            If Parts.Length <> 2 Then Continue For
            Select Case Parts(0).Trim().ToLowerInvariant()
                Case "host"
                    Host = Parts(1).Trim()
                Case "port"
                    Port = CInt(Parts(1).Trim())
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Sends one report to the device. Returns the number of bytes sent, or 0 when the device
    ''' can't be reached.
    ''' </summary>
    Public Shared Function WriteReport(ByVal Data() As Byte) As Integer
        Try
            ' A link the device has closed (it was stopped or restarted) is opened again.
            If Link IsNot Nothing AndAlso Link.Client.Poll(0, SelectMode.SelectRead) AndAlso Link.Available = 0 Then Close()
            If Link Is Nothing OrElse Not Link.Connected Then
                Link = New TcpClient()
                Link.ReceiveTimeout = 1000
                Link.SendTimeout = 1000
                Link.Connect(Host, Port)
            End If
            Dim Frame(Data.Length + 1) As Byte
            Frame(0) = CByte(Data.Length >> 8)
            Frame(1) = CByte(Data.Length And &HFF)
            Array.Copy(Data, 0, Frame, 2, Data.Length)
            Link.GetStream().Write(Frame, 0, Frame.Length)
            Return Data.Length
        Catch ex As Exception
            Close()
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Takes the next report from the device into Data (as much of it as Data holds). Returns
    ''' False at once (after at most 10 ms) when no report has come.
    ''' </summary>
    Public Shared Function ReadReport(ByVal Data() As Byte) As Boolean
        Try
            If Link Is Nothing Then Return False
            If Link.Available = 0 AndAlso Not Link.Client.Poll(10000, SelectMode.SelectRead) Then Return False
            Dim Head() As Byte = ReadBytes(2)
            Dim Report() As Byte = ReadBytes(Head(0) * 256 + Head(1))
            Array.Copy(Report, Data, Math.Min(Report.Length, Data.Length))
            Return True
        Catch ex As Exception
            Close()
            Return False
        End Try
    End Function

    Private Shared Function ReadBytes(ByVal Count As Integer) As Byte()
        Dim Buffer(Count - 1) As Byte
        Dim Done As Integer = 0
        While Done < Count
            Dim n As Integer = Link.GetStream().Read(Buffer, Done, Count - Done)
            If n = 0 Then Throw New IOException("The device closed the link.")
            Done += n
        End While
        Return Buffer
    End Function

    Private Shared Sub Close()
        If Link IsNot Nothing Then Link.Close()
        Link = Nothing
    End Sub

End Class
