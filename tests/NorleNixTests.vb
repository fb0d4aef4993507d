Imports System.IO
Imports System.Reflection
Imports NorleNix

''' <summary>
''' The shared library NorleNix: SharedFun's register conversions, the SM4 frame cipher behind
''' NativeMethods, the cloud permission exchange over ModbusTCP, and the alarm pop-up.
''' </summary>
Public Class NorleNixTests

    <Fact>
    Public Sub SignedAndUnsignedConversionsFollowTwosComplement()
        ' Each signed result is the unsigned value minus 65536 once it reaches 32768: 65535 gives
        ' -1, 32768 gives -32768, and 32767 stays 32767.
        Assert.Equal(CShort(-1), SharedFun.Cint16(65535))
        Assert.Equal(CShort(-32768), SharedFun.Cint16(32768))
        Assert.Equal(CShort(32767), SharedFun.Cint16(32767))
        ' Going back, a negative value gains 65536, so -1 becomes 65535, and 100 is left as it is.
        Assert.Equal(CUShort(65535), SharedFun.Cuint16(-1))
        Assert.Equal(CUShort(100), SharedFun.Cuint16(100))
        ' The 32-bit pair works the same with 2^32: 4294967295 - 4294967296 = -1, and -2 +
        ' 4294967296 = 4294967294.
        Assert.Equal(-1, SharedFun.Cint32(4294967295UI))
        Assert.Equal(2147483647, SharedFun.Cint32(2147483647UI))
        Assert.Equal(4294967294UI, SharedFun.CUint32(-2))
        ' Bits count from 0: &H200 is 512 = 2^9, so only bit 9 is set and bit 10 is clear.
        Assert.True(SharedFun.BitUshortN(&H200, 9))
        Assert.False(SharedFun.BitUshortN(&H200, 10))
    End Sub

    <Fact>
    Public Sub CU16toInt32JoinsHighAndLowWords()
        ' Two arguments (HGM9X00's callers): signed.
        Assert.Equal(-2, SharedFun.CU16toInt32(&HFFFF, &HFFFE))
        ' The first argument is the high word: 1 * 65536 + 2 = 65538.
        Assert.Equal(65538, SharedFun.CU16toInt32(1, 2))
        ' Three arguments (HPM6_PPU, HPM6): False is the signed reading, True the unsigned one (voltages).
        Assert.Equal(-2, SharedFun.CU16toInt32(&HFFFF, &HFFFE, False))
        Assert.Equal(65538, SharedFun.CU16toInt32(1, 2, True))
        ' &H7FFFFFFF is the largest value that reads the same signed or unsigned.
        Assert.Equal(2147483647, SharedFun.CU16toInt32(&H7FFF, &HFFFF, True))
        ' &HFFFF and &HFFFE joined give &HFFFFFFFE, which the unsigned form keeps as 4294967294
        ' instead of -2.
        Assert.Equal(4294967294UI, SharedFun.CU16toUInt32(&HFFFF, &HFFFE))
    End Sub

    <Fact>
    Public Sub GetDoubleNumCutsOrRounds()
        Assert.Equal("195.5", SharedFun.GetDoubleNum(195.56, 1, SharedFun.Add_Cut.Cut))
        ' The 截去 member gives the same result as Cut.
        Assert.Equal("195.5", SharedFun.GetDoubleNum(195.56, 1, SharedFun.Add_Cut.截去))
        Assert.Equal("195.6", SharedFun.GetDoubleNum(195.56, 1, SharedFun.Add_Cut.Add_Value))
        ' 0.3 * 3 is 0.8999999999999999 in binary; the cut must not lose the last digit.
        Assert.Equal("0.9", SharedFun.GetDoubleNum(0.3 * 3, 1, SharedFun.Add_Cut.Cut))
        ' The cut goes toward zero for negatives: -1.25 keeps -1.2, not -1.3.
        Assert.Equal("-1.2", SharedFun.GetDoubleNum(-1.25, 1, SharedFun.Add_Cut.Cut))
        ' 50 * 950 / 1000 = 47.5, and the text is padded to the two places asked for.
        Assert.Equal("47.50", SharedFun.GetDoubleNum(50.0 * 950 / 1000, 2, SharedFun.Add_Cut.Add_Value))
        ' With zero places there is no decimal point at all.
        Assert.Equal("75", SharedFun.GetDoubleNum(75.9, 0, SharedFun.Add_Cut.Cut))
    End Sub

    <Fact>
    Public Sub Sm4EncodeIsTurnedBackByDecode()
        ' A read request (function 3, 10 registers from 200) and a frame of exactly one block.
        For Each frame As Byte() In {New Byte() {0, 3, 0, 0, 0, 6, 1, 3, 0, 200, 0, 10},
                                     New Byte() {1, 3, 20, 0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13}.Take(16).ToArray()}
            Dim coded() As Byte = NativeMethods.encode(frame)
            ' The output is always padded past the input: the 12-byte frame becomes 16 bytes, and
            ' the 16-byte frame becomes 32.
            Assert.Equal((frame.Length \ 16 + 1) * 16, coded.Length)
            Assert.NotEqual(frame, coded.Take(frame.Length).ToArray())
            ' Decode is given the plain length so the padding is dropped.
            Assert.Equal(frame, NativeMethods.decode(coded, frame.Length))
        Next
    End Sub

    <Fact>
    Public Sub CloudGrantsUpToTheLevelInItsSettingsFile()
        ' The program opens the cloud link at its settings' address (127.0.0.1:6000) when the
        ' Cloud port is chosen, and asks the cloud's permission through PDQX.
        Dim settings As String = Path.GetTempFileName()
        ' With level 1 in the file, the test expects 读配置 and 写配置 to be granted and 控制 to be
        ' refused.
        File.WriteAllText(settings, "1" & vbLf)
        ' Cloud.exe is looked for beside the test assembly; CodeBase is a URI, so it goes through
        ' Uri.LocalPath.
        Dim dir As String = Path.GetDirectoryName(New Uri(GetType(NorleNixTests).Assembly.CodeBase).LocalPath)
        ' Standard output is redirected so the test can wait for the server's "listening" line
        ' before connecting.
        Dim cloud As Process = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(dir, "Cloud.exe") & """ 6000 """ & settings & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' InitValue(2) is shared program state, so it is saved here and restored in the Finally
        ' block.
        Dim savedPort As String = HGM9X00.Define.InitValue(2)
        Try
            Assert.Contains("listening", cloud.StandardOutput.ReadLine())
            HGM9X00.Define.InitValue(2) = "Cloud"
            If Common.COM Is Nothing Then Common.COM = New IO.Ports.SerialPort
            Assert.True(HGM9X00.Common.OpenCom())
            Assert.Equal(4, CInt(Common.ComStyle))
            ' The link comes up asynchronously, so the test polls Connected for up to 3 s.
            Assert.True(WaitFor(Function() Common.TCPCloudClient.Connected))
            ' _QXLX: 0 read config, 1 write config, 2 control.
            Assert.True(HGM9X00.Common.PDQX(HGM9X00.Common._QXLX.读配置))
            Assert.True(HGM9X00.Common.PDQX(HGM9X00.Common._QXLX.写配置))
            Assert.False(HGM9X00.Common.PDQX(HGM9X00.Common._QXLX.控制))
        Finally
            Common.TCPCloudClient.DisConnect()
            Common.TCPCloudClient = Nothing
            HGM9X00.Define.InitValue(2) = savedPort
            Common.ComStyle = 0
            cloud.Kill()
            ' The test waits for the process to end before the settings file is deleted.
            cloud.WaitForExit(3000)
            File.Delete(settings)
        End Try
    End Sub

    ''' <summary>
    ''' ModbusTCP over 127.0.0.1: Connect says the connect started, a reply that comes in two
    ''' pieces is read whole, and after an exception reply the next request still gets its own reply.
    ''' </summary>
    <Fact>
    Public Sub ModbusTcpConnectsAndReadsAReplyInPieces()
        ' Port 0 lets the system choose a free port, which is read back on the next line.
        Dim server As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        server.Start()
        Dim port As Integer = CType(server.LocalEndpoint, Net.IPEndPoint).Port
        Dim serve As New Threading.Thread(
            Sub()
                Try
                    Using peer = server.AcceptTcpClient()
                        Dim s = peer.GetStream()
                        ' A function-3 request is 12 bytes: the 7-byte header, then the function,
                        ' a 2-byte address and a 2-byte count.
                        Dim request(11) As Byte
                        ' The first reply comes in two writes (9 header bytes, then 4 data bytes).
                        ' The second is an exception: &H83 is 3 with &H80 set, and 2 is the
                        ' exception code. The third comes whole. The length field counts the unit,
                        ' function and byte count plus the data: 3 + 4 = 7.
                        For Each reply As Byte()() In {
                                New Byte()() {New Byte() {0, 3, 0, 0, 0, 7, 0, 3, 4}, New Byte() {&H12, &H34, &H56, &H78}},
                                New Byte()() {New Byte() {0, 3, 0, 0, 0, 3, 0, &H83, 2}},
                                New Byte()() {New Byte() {0, 3, 0, 0, 0, 7, 0, 3, 4, 1, 2, 3, 4}}}
                            Dim got As Integer = 0
                            ' Read may return only part of the request, so the server loops until
                            ' all 12 bytes have come in.
                            While got < request.Length
                                got += s.Read(request, got, request.Length - got)
                            End While
                            For Each piece As Byte() In reply
                                s.Write(piece, 0, piece.Length)
                                Threading.Thread.Sleep(200)
                            Next
                        Next
                        ' The connection is held open so the client is not cut off before its last
                        ' assertions.
                        Threading.Thread.Sleep(3000)
                    End Using
                Catch ex As Exception
                End Try
            End Sub) With {.IsBackground = True}
        serve.Start()
        Dim client As New ModbusTCP("127.0.0.1", CUShort(port))
        Try
            Assert.True(client.Connect())
            Assert.True(WaitFor(Function() client.Connected))
            client.WriteAsyncData(0, 2, 3)
            Assert.True(WaitFor(Function() client.ReadSuccess))
            Assert.Equal(New Byte() {&H12, &H34, &H56, &H78}, client.ReadData)
            client.WriteAsyncData(0, 2, 3)
            Threading.Thread.Sleep(500)
            Application.DoEvents()
            ' After the exception reply, ReadSuccess must stay false.
            Assert.False(client.ReadSuccess)
            client.WriteAsyncData(0, 2, 3)
            Assert.True(WaitFor(Function() client.ReadSuccess))
            ' The third request must get its own data, not bytes left over from an earlier reply.
            Assert.Equal(New Byte() {1, 2, 3, 4}, client.ReadData)
        Finally
            client.DisConnect()
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub WarningShowsTheAlarmAndHidesWhenItClears()
        Dim saved As Common._Language = Common.Language
        Dim f As New FrmWarning
        Try
            ' English is chosen so that the alarm label reads "Warning".
            Common.Language = Common._Language.英文
            Common.AlarmType = Common._AlarmType.警告
            f.Show()
            Assert.True(Common.warnFrmShow)
            Assert.Contains(f.Controls.Cast(Of Control)(), Function(c) c.Text = "Warning")
            ' The form notices the cleared alarm on its own, so the test polls until it is hidden.
            Common.AlarmType = Common._AlarmType.无报警
            Assert.True(WaitFor(Function() Not f.Visible))
            Assert.False(Common.warnFrmShow)
        Finally
            Common.Language = saved
            f.Dispose()
        End Try
    End Sub

    ''' <summary>Pumps messages until the condition holds, for at most 3 s.</summary>
    Private Shared Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim start As DateTime = DateTime.Now
        ' The condition is checked before any time is spent, so one that already holds returns at
        ' once. DoEvents lets form timers and other queued UI work run between checks.
        While Not condition()
            If DateTime.Now.Subtract(start).TotalSeconds > 3 Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return True
    End Function

End Class
