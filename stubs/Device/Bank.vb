' Stand-in for the generator-set controller: its memory, as the program addresses it over Modbus.
' A register bank, not a simulation: every answer comes from what was preset or written before.
'   holding registers 0..65535   function codes 3 (read), 6 (write one), 10 below &H10000
'   input registers 0..65535     function code 4 (read)
'   coils 0..65535               function code 5 (write, recorded)
'   flash bytes                  function codes 9 (command, recorded) and 10 at 32-bit addresses
'                                (PLC program &H8180000, fonts &H8140000/&H8160000, pictures ...)
' Registers carry byte data low byte first. The PLC program in flash is read back as registers:
' from 20000 with function 3 and from 10000 with function 4, as the program's PLC reads expect.
' The HGM models' PLC (flash &H8008000), once written there, is read back from 40000 with
' function 3, high byte first (the bytes come back in the order they were written); till then
' 40000 on are plain registers (the HPM6 models' logs).
Imports System.IO
Imports System.Text

Public Class Bank

    Public Holding(65535) As UShort
    Public Input(65535) As UShort
    Public Coils(65535) As Boolean
    Private ReadOnly Flash As New Dictionary(Of UInteger, Byte())
    Public Const PLC_Flash As UInteger = &H8180000UI
    Private Const HoldingPLC As Integer = 20000, InputPLC As Integer = 10000, PLCViewEnd As Integer = 30000
    Public Const HGM_PLC_Flash As UInteger = &H8008000UI
    Private Const HoldingHGM As Integer = 40000, HGMViewEnd As Integer = 50000

    Public Property FlashByte(ByVal Address As UInteger) As Byte
        Get
            Dim Page() As Byte = Nothing
            If Flash.TryGetValue(Address >> 16, Page) Then Return Page(Address And &HFFFFUI)
            Return 0
        End Get
        Set(ByVal value As Byte)
            Dim Page() As Byte = Nothing
            If Not Flash.TryGetValue(Address >> 16, Page) Then
                ReDim Page(&HFFFF)
                Flash(Address >> 16) = Page
            End If
            Page(Address And &HFFFFUI) = value
        End Set
    End Property

    ''' <summary>
    ''' The register a read of function FunNum finds at Addr.
    ''' </summary>
    Public Function Register(ByVal FunNum As Byte, ByVal Addr As Integer) As UShort
        Dim View As Integer = If(FunNum = 4, InputPLC, HoldingPLC)
        If Addr >= View AndAlso Addr < PLCViewEnd Then
            Dim b As UInteger = PLC_Flash + CUInt(Addr - View) * 2UI
            Return CUShort(FlashByte(b) Or (CInt(FlashByte(b + 1UI)) << 8))
        End If
        If FunNum <> 4 AndAlso HGMView(Addr) Then
            Dim b As UInteger = HGM_PLC_Flash + CUInt(Addr - HoldingHGM) * 2UI
            Return CUShort((CInt(FlashByte(b)) << 8) Or FlashByte(b + 1UI))
        End If
        Return If(FunNum = 4, Input(Addr), Holding(Addr))
    End Function

    Private Function HGMView(ByVal Addr As Integer) As Boolean
        Return Addr >= HoldingHGM AndAlso Addr < HGMViewEnd AndAlso Flash.ContainsKey(HGM_PLC_Flash >> 16)
    End Function

    Public Sub SetHolding(ByVal Addr As Integer, ByVal Value As UShort)
        If Addr >= HoldingPLC AndAlso Addr < PLCViewEnd Then
            Dim b As UInteger = PLC_Flash + CUInt(Addr - HoldingPLC) * 2UI
            FlashByte(b) = CByte(Value And &HFF)
            FlashByte(b + 1UI) = CByte(Value >> 8)
        ElseIf HGMView(Addr) Then
            Dim b As UInteger = HGM_PLC_Flash + CUInt(Addr - HoldingHGM) * 2UI
            FlashByte(b) = CByte(Value >> 8)
            FlashByte(b + 1UI) = CByte(Value And &HFF)
        Else
            Holding(Addr) = Value
        End If
    End Sub

    ''' <summary>
    ''' Answers one request PDU (function code and its data, no address, no CRC) with the reply
    ''' PDU. Functions 9 and 10 reply with the function and the 32-bit address over RTU, and with
    ''' the whole request echoed over Modbus TCP, as the program's link code waits for them.
    ''' </summary>
    Public Function Answer(ByVal Pdu() As Byte, ByVal Tcp As Boolean, ByVal Link As String) As Byte()
        SyncLock Me
            Dim FunNum As Byte = Pdu(0)
            Select Case FunNum
                Case 3, 4
                    Dim Start As Integer = Pdu(1) * 256 + Pdu(2)
                    Dim Count As Integer = Pdu(3) * 256 + Pdu(4)
                    If Start + Count > 65536 Then Return Refuse(FunNum, 2, Link)
                    Dim Reply(1 + Count * 2) As Byte
                    Reply(0) = FunNum
                    Reply(1) = CByte((Count * 2) And &HFF)
                    For i As Integer = 0 To Count - 1
                        Dim v As UShort = Register(FunNum, Start + i)
                        Reply(2 + i * 2) = CByte(v >> 8)
                        Reply(3 + i * 2) = CByte(v And &HFF)
                    Next
                    Log(Link, String.Format("read {0}: {1} x{2}", FunNum, Start, Count))
                    Return Reply
                Case 5
                    Dim Addr As Integer = Pdu(1) * 256 + Pdu(2)
                    Coils(Addr) = (Pdu(3) = &HFF)
                    Log(Link, String.Format("coil {0} = {1}", Addr, If(Coils(Addr), "on", "off")))
                    Return Head(Pdu, 5)
                Case 6
                    Dim Addr As Integer = Pdu(1) * 256 + Pdu(2)
                    Dim Was As UShort = Register(3, Addr)
                    SetHolding(Addr, CUShort(Pdu(3) * 256 + Pdu(4)))
                    Log(Link, String.Format("write {0} = {1} (was {2})", Addr, Register(3, Addr), Was))
                    Return Head(Pdu, 5)
                Case 9
                    Log(Link, String.Format("flash command {0} at &H{1:X}", Pdu(5) * 256 + Pdu(6), Address32(Pdu)))
                    Return Head(Pdu, If(Tcp, 7, 5))
                Case 10
                    Dim Address As UInteger = Address32(Pdu)
                    Dim Count As Integer = Pdu(5)
                    For i As Integer = 0 To Count - 1
                        If Address < &H10000UI Then
                            Dim r As Integer = CInt(Address) + i \ 2
                            Dim v As UShort = Register(3, r)
                            If i Mod 2 = 0 Then v = CUShort((v And &HFF00) Or Pdu(6 + i)) Else v = CUShort((v And &HFF) Or (CInt(Pdu(6 + i)) << 8))
                            SetHolding(r, v)
                        Else
                            FlashByte(Address + CUInt(i)) = Pdu(6 + i)
                        End If
                    Next
                    Log(Link, String.Format("block write {0} bytes at {1}{2:X}: {3}", Count, If(Address < &H10000UI, "register &H", "flash &H"),
                                            Address, BitConverter.ToString(Pdu, 6, Math.Min(Count, 16)) & If(Count > 16, "-...", "")))
                    Return Head(Pdu, If(Tcp, 6 + Count, 5))
                Case Else
                    Return Refuse(FunNum, 1, Link)
            End Select
        End SyncLock
    End Function

    Private Shared Function Address32(ByVal Pdu() As Byte) As UInteger
        Return (CUInt(Pdu(1)) << 24) Or (CUInt(Pdu(2)) << 16) Or (CUInt(Pdu(3)) << 8) Or Pdu(4)
    End Function

    Private Shared Function Head(ByVal Pdu() As Byte, ByVal Count As Integer) As Byte()
        Dim Reply(Count - 1) As Byte
        Array.Copy(Pdu, Reply, Count)
        Return Reply
    End Function

    ''' <summary>
    ''' A Modbus exception reply: the function with bit 7 set, then the exception code.
    ''' </summary>
    Private Shared Function Refuse(ByVal FunNum As Byte, ByVal Code As Byte, ByVal Link As String) As Byte()
        Log(Link, String.Format("function {0} refused with exception {1}", FunNum, Code))
        Return New Byte() {CByte(FunNum Or &H80), Code}
    End Function

    Public Shared Sub Log(ByVal Link As String, ByVal Text As String)
        SyncLock GetType(Bank)
            Console.WriteLine("{0:HH:mm:ss.fff} {1}: {2}", Now, Link, Text)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Presets the memory from lines "address=value". Address is a holding register, or an input
    ''' register with I in front (I0=...), or a flash byte with F in front (F0x8180000=...).
    ''' Value is a number (decimal, 0x or &amp;H hex, negative for signed registers), several
    ''' separated by commas for the following addresses, or "text" (two characters a register, low
    ''' byte first; one a flash byte). Lines starting with # or ; are comments.
    ''' </summary>
    Public Sub Preset(ByVal File As String)
        For Each Raw As String In IO.File.ReadAllLines(File)
            Dim Line As String = Raw.Trim()
            If Line = "" OrElse Line.StartsWith("#") OrElse Line.StartsWith(";") Then Continue For
            Dim Eq As Integer = Line.IndexOf("="c)
            Dim Key As String = Line.Substring(0, Eq).Trim().ToUpperInvariant()
            Dim Text As String = Line.Substring(Eq + 1).Trim()
            Dim Kind As Char = "H"c
            If Key.StartsWith("I") OrElse Key.StartsWith("F") Then
                Kind = Key(0)
                Key = Key.Substring(1)
            End If
            Dim Addr As Long = Number(Key)
            Dim Values As New List(Of Integer)
            If Text.StartsWith("""") Then
                Dim Chars() As Byte = Encoding.GetEncoding(28591).GetBytes(Text.Trim(""""c))
                If Kind = "F"c Then
                    For Each b As Byte In Chars : Values.Add(b) : Next
                Else
                    For i As Integer = 0 To Chars.Length - 1 Step 2
                        Values.Add(Chars(i) Or If(i + 1 < Chars.Length, CInt(Chars(i + 1)) << 8, 0))
                    Next
                End If
            Else
                For Each Part As String In Text.Split(","c)
                    Values.Add(CInt(Number(Part.Trim())))
                Next
            End If
            For i As Integer = 0 To Values.Count - 1
                Select Case Kind
                    Case "I"c : Input(CInt(Addr) + i) = CUShort(Values(i) And &HFFFF)
                    Case "F"c : FlashByte(CUInt(Addr + i)) = CByte(Values(i) And &HFF)
                    Case Else : SetHolding(CInt(Addr) + i, CUShort(Values(i) And &HFFFF))
                End Select
            Next
        Next
    End Sub

    Private Shared Function Number(ByVal Text As String) As Long
        If Text.StartsWith("0X", StringComparison.OrdinalIgnoreCase) OrElse Text.StartsWith("&H", StringComparison.OrdinalIgnoreCase) Then
            Return Convert.ToInt64(Text.Substring(2), 16)
        End If
        Return Long.Parse(Text)
    End Function

    ''' <summary>
    ''' Lines showing Count registers (Kind H or I) or flash bytes (Kind F) from Start.
    ''' </summary>
    Public Function Dump(ByVal Kind As Char, ByVal Start As Long, ByVal Count As Integer) As String
        Dim Out As New StringBuilder
        SyncLock Me
            If Kind = "F"c Then
                For Row As Long = Start To Start + Count - 1 Step 16
                    Out.AppendFormat("&H{0:X8}:", Row)
                    For b As Long = Row To Math.Min(Row + 15, Start + Count - 1)
                        Out.AppendFormat(" {0:X2}", FlashByte(CUInt(b)))
                    Next
                    Out.AppendLine()
                Next
            ElseIf Kind = "C"c Then
                For i As Integer = 0 To 65535
                    If Coils(i) Then Out.AppendFormat("coil {0} on", i).AppendLine()
                Next
            Else
                For r As Long = Start To Math.Min(Start + Count - 1, 65535)
                    Dim v As UShort = Register(If(Kind = "I"c, 4, 3), CInt(r))
                    Out.AppendFormat("{0}{1} = {2} (&H{2:X4})", If(Kind = "I"c, "I", ""), r, v).AppendLine()
                Next
            End If
        End SyncLock
        Return Out.ToString()
    End Function

End Class
