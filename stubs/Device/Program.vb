' Stand-in for the generator-set controller that the program configures and monitors (a Modbus
' register bank on this machine, see Bank.vb and Links.vb).
'   Device.exe [--port N] [--usb-port N] [--serial PATH [--baud N]] [--preset FILE] [--encrypted]
'              [--display ADDRESS]
'     --port       Modbus TCP port on 127.0.0.1 (default 502)
'     --usb-port   loopback port for the USB_HID_4000N stand-in (default 5020, as in UsbHid.ini)
'     --serial     serial port for RTU frames, e.g. /tmp/ttyDEV of
'                  socat -d -d pty,raw,echo=0,link=/tmp/ttyDEV pty,raw,echo=0,link=/tmp/ttyPC
'     --preset     file of address=value lines (see Bank.Preset); all zero without it
'     --encrypted  SM4 frames on every link
'     --display    also plays the controller's display unit, a second unit with a memory of its own,
'                  on Modbus TCP at ADDRESS (e.g. 127.0.0.2, the 显示器 address picked in the
'                  program) and the same port
' Console commands (typed, or piped in): h START [COUNT] holding registers, i START [COUNT] input
' registers, f ADDRESS [COUNT] flash bytes, c coils that are on, q quit; d in front (d f ADDRESS)
' shows the display's memory.
Imports System.Threading

Module Program

    Sub Main(ByVal args As String())
        Dim TcpPort As Integer = 502, UsbPort As Integer = 5020, Baud As Integer = 9600
        Dim Serial As String = Nothing, Preset As String = Nothing, Encrypted As Boolean = False, Display As String = Nothing
        Dim i As Integer = 0
        While i < args.Length
            Select Case args(i)
                Case "--port" : i += 1 : TcpPort = CInt(args(i))
                Case "--usb-port" : i += 1 : UsbPort = CInt(args(i))
                Case "--serial" : i += 1 : Serial = args(i)
                Case "--baud" : i += 1 : Baud = CInt(args(i))
                Case "--preset" : i += 1 : Preset = args(i)
                Case "--encrypted" : Encrypted = True
                Case "--display" : i += 1 : Display = args(i)
                Case Else
                    Console.WriteLine("Device.exe [--port N] [--usb-port N] [--serial PATH [--baud N]] [--preset FILE] [--encrypted] [--display ADDRESS]")
                    Return
            End Select
            i += 1
        End While

        Dim Memory As New Bank()
        If Preset IsNot Nothing Then Memory.Preset(Preset)
        Dim Device As New Links(Memory, Encrypted)
        Bank.Log("device", "Modbus TCP on 127.0.0.1:" & Device.ListenTcp(TcpPort))
        Bank.Log("device", "USB stand-in link on 127.0.0.1:" & Device.ListenUsb(UsbPort))
        If Serial IsNot Nothing Then Device.OpenSerial(Serial, Baud)
        If Encrypted Then Bank.Log("device", "frames are SM4-encoded")
        Dim Shown As New Bank()
        If Display IsNot Nothing Then Bank.Log("display", "Modbus TCP on " & Display & ":" & New Links(Shown, Encrypted).ListenTcp(TcpPort, Display))

        While True
            Dim Line As String = Console.ReadLine()
            ' Without a console (input closed) the device just keeps serving.
            If Line Is Nothing Then Thread.Sleep(Timeout.Infinite)
            Dim Words() As String = Line.Trim().Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            Dim Unit As Bank = Memory
            If Words.Length > 1 AndAlso Words(0).ToUpperInvariant() = "D" Then Unit = Shown : Words = Words.Skip(1).ToArray()
            If Words.Length = 0 Then Continue While
            Try
                Dim Kind As Char = Char.ToUpperInvariant(Words(0)(0))
                If Kind = "Q"c Then Exit While
                If "HIFC".IndexOf(Kind) < 0 Then
                    Console.WriteLine("[d] h START [COUNT] | [d] i START [COUNT] | [d] f ADDRESS [COUNT] | [d] c | q")
                    Continue While
                End If
                Dim Start As Long = If(Words.Length > 1, CLng(Words(1).Replace("0x", "&H")), 0)
                Dim Count As Integer = If(Words.Length > 2, CInt(Words(2)), 1)
                Console.Write(Unit.Dump(Kind, Start, Count))
            Catch ex As Exception
                Console.WriteLine(ex.Message)
            End Try
        End While
        Device.Stop()
    End Sub

End Module
