' Stand-in for the cloud server that the program reaches over its Cloud link (Common.TCPCloudClient).
' It listens on 127.0.0.1 at the port given on its command line and answers the permission request
' {254, level} (level 0 read config, 1 write config, 2 control) with {254, granted}: granted is 1 when
' level is at most the highest level that its settings file grants, else 0.
' Usage: Cloud <port> [settings file]; the settings file (default Cloud.txt beside the program) holds
' the highest granted level on its first line, and is read again for every request.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    Private settingsFile As String

    Sub Main(args As String())
        Dim port As Integer = Integer.Parse(args(0))
        settingsFile = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Cloud.txt"))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("Cloud listening on 127.0.0.1:" & port)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Serve(client))
            t.IsBackground = True
            t.Start()
        Loop
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Dim request(1) As Byte
            Try
                Do
                    If Not ReadFull(stream, request) Then Exit Do
                    If request(0) = 254 Then
                        Dim granted As Byte = If(request(1) <= HighestLevel(), 1, 0)
                        stream.Write(New Byte() {254, granted}, 0, 2)
                    End If
                Loop
            Catch ex As IOException
            End Try
        End Using
    End Sub

    Private Function ReadFull(ByVal stream As NetworkStream, ByVal buffer As Byte()) As Boolean
        Dim got As Integer = 0
        While got < buffer.Length
            Dim n As Integer = stream.Read(buffer, got, buffer.Length - got)
            If n = 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ''' <summary>
    ''' The highest level granted, from the first line of the settings file; -1 (nothing granted)
    ''' when the file is missing or holds no number.
    ''' </summary>
    Private Function HighestLevel() As Integer
        Dim level As Integer = -1
        If File.Exists(settingsFile) Then
            Dim lines() As String = File.ReadAllLines(settingsFile)
            If lines.Length > 0 AndAlso Integer.TryParse(lines(0).Trim(), level) Then Return level
        End If
        Return -1
    End Function

End Module
