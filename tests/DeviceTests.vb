Imports System.Reflection
Imports System.Threading
Imports NorleNix

''' <summary>
''' The program's link code against the stand-in controller (stubs/Device), which each test starts
''' on free loopback ports and stops at the end: Modbus TCP through NorleNix.ModbusTCP, plain and
''' SM4-encoded, and RTU frames through HGM9X00's ReadWriteData/ReadWriteDataUSB and USB_HID_4000N.
''' </summary>
Public Class DeviceTests

    Private Shared Function Exchange(ByVal Client As ModbusTCP, ByVal Start As ULong, ByVal Count As UShort, ByVal FunNum As Byte, Optional ByVal Frame() As Byte = Nothing) As Byte()
        Client.WriteAsyncData(Start, Count, FunNum, Frame)
        Dim Deadline As Date = Now.AddSeconds(2)
        While Not Client.ReadSuccess
            If Now > Deadline Then Return Nothing
            Thread.Sleep(5)
        End While
        Return Client.ReadData
    End Function

    Private Shared Function Connect(ByVal Port As Integer) As ModbusTCP
        Dim Client As New ModbusTCP("127.0.0.1", CUShort(Port))
        Client.Connect()
        Dim Deadline As Date = Now.AddSeconds(3)
        While Not Client.Connected AndAlso Now < Deadline
            Thread.Sleep(10)
        End While
        Assert.True(Client.Connected)
        Return Client
    End Function

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub TcpReadsPresetRegistersAndTheDeviceHoldsWrites(ByVal Encrypted As Boolean)
        Dim Memory As New Device.Bank()
        Memory.Holding(173) = 7
        Memory.Holding(200) = 2300 : Memory.Holding(201) = 65531
        Memory.Input(0) = &H4748
        Dim Stand As New Device.Links(Memory, Encrypted)
        Dim Client As ModbusTCP = Nothing
        NorleNix.Common.isEncrypted = Encrypted
        Try
            Client = Connect(Stand.ListenTcp(0))
            Assert.Equal(New Byte() {0, 7}, Exchange(Client, 173, 1, 3))
            Assert.Equal(New Byte() {&H8, &HFC, &HFF, &HFB}, Exchange(Client, 200, 2, 3))
            Assert.Equal(New Byte() {&H47, &H48}, Exchange(Client, 0, 1, 4))
            ' Function 6 answers with the value written, and the device then holds it.
            Assert.Equal(New Byte() {&H4, &HD2}, Exchange(Client, 300, 1234, 6))
            Assert.Equal(CUShort(1234), Memory.Holding(300))
            Assert.Equal(New Byte() {&H4, &HD2, 0, 0}, Exchange(Client, 300, 2, 3))
            ' Function 5 (remote control) answers with the coil value.
            Assert.Equal(New Byte() {&HFF, 0}, Exchange(Client, 4, &HFF00, 5))
            Assert.True(Memory.Coils(4))
        Finally
            NorleNix.Common.isEncrypted = False
            If Client IsNot Nothing Then Client.DisConnect()
            Stand.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub TcpFlashCommandAndBlockWriteAreEchoedAndTheProgramReadsBack()
        Dim Memory As New Device.Bank()
        Dim Stand As New Device.Links(Memory, False)
        Dim Client As ModbusTCP = Nothing
        Try
            Client = Connect(Stand.ListenTcp(0))
            ' Functions 9 and 10 go out as RTU frames (their last two bytes, the CRC, are left off).
            Dim Command() As Byte = {0, 9, &H8, &H18, 0, 0, 0, 1, 0, 0}
            Assert.Equal(New Byte() {0, 9, &H8, &H18, 0, 0}, Exchange(Client, 0, 0, 9, Command))
            Dim Block() As Byte = {0, 10, &H8, &H18, 0, 0, 4, &H2C, &H1, &HAA, &HBB, 0, 0}
            Assert.Equal(Block.Take(11).ToArray(), Exchange(Client, 0, 0, 10, Block))
            Assert.Equal(CByte(&HBB), Memory.FlashByte(&H8180003UI))
            ' The PLC program's node count and data, read as registers low byte first.
            Assert.Equal(New Byte() {&H1, &H2C, &HBB, &HAA}, Exchange(Client, 10000, 2, 4))
        Finally
            If Client IsNot Nothing Then Client.DisConnect()
            Stand.Stop()
        End Try
    End Sub

    ' HGM9X00's link code lives in its Friend module Common; the test reaches it by name.
    Private Shared Function Hgm(ByVal Member As String, ByVal ParamArray Args() As Object) As Object
        Return Type.GetType("HGM9X00.Common, HGM9X00", True).GetMethod(Member).Invoke(Nothing, Args)
    End Function

    Private Shared ReadOnly Property ErrorFunNumFlag As Boolean
        Get
            Return CBool(Type.GetType("HGM9X00.Define, HGM9X00", True).GetField("ErrorFunNumFlag").GetValue(Nothing))
        End Get
    End Property

    Private Shared Function StartUsb(ByVal Memory As Device.Bank) As Device.Links
        Dim Stand As New Device.Links(Memory, False)
        USB_HID_4000N.Port = Stand.ListenUsb(0)
        NorleNix.Common.ComStyle = 2
        NorleNix.Common.USB_Com = True
        NorleNix.Common.Com_Err = False
        Return Stand
    End Function

    <Fact>
    Public Sub UsbReadWriteDataReadsPresetRegistersAndWrites()
        Dim Memory As New Device.Bank()
        Memory.Holding(173) = 7
        Memory.Input(0) = &H4748
        Dim Stand As Device.Links = StartUsb(Memory)
        Try
            Assert.True(CBool(Hgm("ReadWriteDataUSB", CByte(1), CByte(3), 173UL, 1US, Nothing, -1, -1)))
            Assert.Equal(CUShort(7), NorleNix.Common.InData(0))
            Assert.True(CBool(Hgm("ReadWriteDataUSB", CByte(1), CByte(6), 300UL, 1234US, Nothing, -1, -1)))
            Assert.Equal(CUShort(1234), Memory.Holding(300))
            Assert.True(CBool(Hgm("ReadWriteDataUSB", CByte(1), CByte(4), 0UL, 1US, Nothing, -1, -1)))
            Assert.Equal(CUShort(&H4748), NorleNix.Common.InData(0))
            Assert.False(ErrorFunNumFlag)
        Finally
            Stand.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub UsbReadWriteDataSplitsLongReadsAndFlagsAnExceptionToFunction4()
        Dim Memory As New Device.Bank()
        For i As Integer = 0 To 199
            Memory.Holding(1000 + i) = CUShort(i * 3 + 1)
        Next
        Dim Stand As Device.Links = StartUsb(Memory)
        Try
            ' 200 registers go as frames of 93, 93 and 14, stored one after another.
            Assert.True(CBool(Hgm("ReadWriteData", CByte(1), CByte(3), 1000US, 200US, 0US)))
            For i As Integer = 0 To 199
                Assert.Equal(CUShort(i * 3 + 1), NorleNix.Common.InData(i))
            Next
            ' Past the last register the device refuses function 4 (132 = 4 + 128): True, flagged.
            Assert.True(CBool(Hgm("ReadWriteData", CByte(1), CByte(4), 65535US, 2US, 0US)))
            Assert.True(ErrorFunNumFlag)
        Finally
            Stand.Stop()
        End Try
    End Sub

End Class
