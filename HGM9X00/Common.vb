' Opens the controller link chosen in settings (serial port, USB HID, Modbus TCP or cloud) and
' moves register blocks over it as Modbus-style frames that end in a CRC-16/Modbus built by
' Calc_CRC. Each transfer routine polls for its reply while pumping messages, so the Tmr_Rxd tick
' can raise NorleNix.Common.Tmr_Rxd_Flag as the timeout. Each one also sets Com_Hold for its
' duration and ComData_Err from its result. ReadModConfig calls OpenCom, then reads block after
' block through ReadWriteData, which puts each block in InData at the offset CalcPYAdr gives; the
' result is then copied to IndataConfig, which the ByteData helpers read. The remaining helpers
' turn words into signed values, bits, images and localized text, load and save settings, parse
' the font file, and pick the controller objects for the model in use.
Imports System.Text
Imports System.Threading
Imports System.Security
Imports Microsoft.Win32

Module Common

    ''' <summary>
    ''' A Windows Forms timer ticks only through the UI thread's message loop, which is why every
    ''' wait on Tmr_Rxd_Flag calls Application.DoEvents. Its Tick handler raises the flag and
    ''' disables the timer, so each start gives exactly one timeout.
    ''' </summary>
    Public WithEvents Tmr_Rxd As System.Windows.Forms.Timer = New System.Windows.Forms.Timer

    ''' <summary>
    ''' Makes sure the main Modbus TCP client (MainIP) and the display client (ShowIP) both exist,
    ''' each on port 502. True comes back only when an existing client is already connected; after a
    ''' fresh Connect the result is False, so callers learn of the connection on a later call. The
    ''' serial port is closed first so that only one link is open.
    ''' </summary>
    Public Function OpenTCP(ByVal num As UInt16) As Boolean
        If COM.IsOpen Then COM.Close()
        ' A connected main client returns True at once, before the display client is looked at.
        If NorleNix.Common.TCPClient IsNot Nothing Then
            If NorleNix.Common.TCPClient.Connected Then
                NorleNix.Common.Com_Err = False
                Return True
            End If
            ' A connection still being made is left running; tearing it down here would restart it
            ' on every call.
            If NorleNix.Common.TCPClient.AsynConnecting Then
                Return False
            End If
            ' A client that is neither connected nor connecting is dropped so that a new one can
            ' replace it.
            NorleNix.Common.TCPClient.DisConnect()
            NorleNix.Common.TCPClient = Nothing
        End If
        NorleNix.Common.TCPClient = New NorleNix.ModbusTCP(NorleNix.Common.MainIP, 502)
        NorleNix.Common.TCPClient.Connect()
        ' This point is reached only after a fresh main Connect, so a True from here means only
        ' the display client was already connected.
        If NorleNix.Common.TCPClientShow IsNot Nothing Then
            If NorleNix.Common.TCPClientShow.Connected Then
                NorleNix.Common.Com_Err = False
                Return True
            End If
            If NorleNix.Common.TCPClientShow.AsynConnecting Then
                Return False
            End If
            NorleNix.Common.TCPClientShow.DisConnect()
            NorleNix.Common.TCPClientShow = Nothing
        End If
        NorleNix.Common.TCPClientShow = New NorleNix.ModbusTCP(NorleNix.Common.ShowIP, 502)
        NorleNix.Common.TCPClientShow.Connect()
        Return False
    End Function

    ''' <summary>
    ''' Opens the link named in InitValue(2). "USB", "TCP/IP" and "Cloud" set ComStyle 2, 3 and
    ''' 4. Any other value is taken as a serial port name and sets ComStyle 1. USB_Com is kept
    ''' equal in this module and in NorleNix.Common.
    ''' </summary>
    Public Function OpenCom() As Boolean
        Dim MainIP As String
        Dim ShowIP As String
        Try
            ' InitValue(2) comes from My.Settings.COM through ReadInitValue, which falls back to
            ' "USB" when the setting is empty.
            If InitValue(2) = "USB" Then
                ' Leaving serial mode closes the port, so the next serial OpenCom opens it again
                ' from scratch.
                If COM.IsOpen Then COM.Close()
                NorleNix.Common.ComStyle = 2
                USB_Com = True
                NorleNix.Common.USB_Com = True
                ' USB mode drops the main TCP client, so a later switch back to TCP/IP builds a
                ' new one.
                If NorleNix.Common.TCPClient IsNot Nothing Then
                    If NorleNix.Common.TCPClient.Connected Then NorleNix.Common.TCPClient.DisConnect()
                    NorleNix.Common.TCPClient = Nothing
                End If
            ElseIf InitValue(2) = "TCP/IP" Then
                If COM.IsOpen Then COM.Close()
                NorleNix.Common.ComStyle = 3
                USB_Com = False
                NorleNix.Common.USB_Com = False
                ' The reuse rules are those of OpenTCP: a connected client returns True, one still
                ' connecting returns False, and any other client is replaced.
                If NorleNix.Common.TCPClient IsNot Nothing Then
                    If NorleNix.Common.TCPClient.Connected Then
                        NorleNix.Common.Com_Err = False
                        Return True
                    End If
                    If NorleNix.Common.TCPClient.AsynConnecting Then
                        Return False
                    End If
                    NorleNix.Common.TCPClient.DisConnect()
                    NorleNix.Common.TCPClient = Nothing
                End If
                MainIP = NorleNix.Common.MainIP
                NorleNix.Common.TCPClient = New NorleNix.ModbusTCP(MainIP, 502)
                NorleNix.Common.TCPClient.Connect()
                If NorleNix.Common.TCPClientShow IsNot Nothing Then
                    If NorleNix.Common.TCPClientShow.Connected Then
                        NorleNix.Common.Com_Err = False
                        Return True
                    End If
                    If NorleNix.Common.TCPClientShow.AsynConnecting Then
                        Return False
                    End If
                    NorleNix.Common.TCPClientShow.DisConnect()
                    NorleNix.Common.TCPClientShow = Nothing
                End If
                ShowIP = NorleNix.Common.ShowIP
                NorleNix.Common.TCPClientShow = New NorleNix.ModbusTCP(ShowIP, 502)
                NorleNix.Common.TCPClientShow.Connect()
            ElseIf InitValue(2) = "Cloud" Then
                If COM.IsOpen Then COM.Close()
                NorleNix.Common.ComStyle = 4
                USB_Com = False
                NorleNix.Common.USB_Com = False
                ' Cloud mode hands the connection to NorleNix.Common.OpenCloud and then reports
                ' success through the shared path after the branches.
                NorleNix.Common.OpenCloud()
            Else
                ' In serial mode, any TCP client is disconnected and dropped first.
                If NorleNix.Common.TCPClient IsNot Nothing Then
                    If NorleNix.Common.TCPClient.Connected Then NorleNix.Common.TCPClient.DisConnect()
                    NorleNix.Common.TCPClient = Nothing
                End If
                NorleNix.Common.ComStyle = 1
                USB_Com = False
                NorleNix.Common.USB_Com = False
                ' An open port with the configured name is reused as it is; an open port with
                ' another name is closed so that the name can be changed.
                If COM.IsOpen Then
                    If COM.PortName <> InitValue(2) Then
                        COM.Close()
                    Else
                        NorleNix.Common.Com_Err = False
                        Return True
                    End If
                Else
                    ' When the last attempt on this same port failed, False comes back without a
                    ' new try. This spares a new Open and a message box on every call until the
                    ' name changes or another branch clears Com_Err.
                    If NorleNix.Common.Com_Err And COM.PortName = InitValue(2) Then
                        Return False
                    End If
                End If
                ' SerialPort refuses a new PortName while the port is open, and every path that
                ' reaches here has the port closed.
                COM.PortName = InitValue(2)
                COM.Open()
            End If
            ' In the TCP/IP branch this is reached right after new Connect calls, so True means
            ' the clients were started, not that they are connected.
            NorleNix.Common.Com_Err = False
            Return True
        Catch ex As Exception
            NorleNix.Common.Com_Err = True
            ' Err.Description holds the text of the caught exception, because the legacy Err
            ' object mirrors it.
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads the 16 bits as two's complement: 65535 gives -1, 32768 gives -32768, and 32767 stays
    ''' 32767.
    ''' </summary>
    Public Function Cint16(ByVal Data As UInt16) As Int16
        If Data >= 32768 Then
            Return Data - 65536
        Else
            Return Data
        End If
    End Function

    ''' <summary>
    ''' Reverse of Cint16: -1 gives 65535 and -32768 gives 32768. The sum 65536 + Data is computed
    ''' as Integer, so it can't overflow before the conversion.
    ''' </summary>
    Public Function Cuint16(ByVal Data As Int16) As UInt16
        If Data < 0 Then
            Return 65536 + Data
        Else
            Return Data
        End If
    End Function

    ''' <summary>
    ''' Works the same way for 32 bits, with Long constants so the arithmetic can't overflow:
    ''' 4294967295 gives -1 and 2147483648 gives -2147483648.
    ''' </summary>
    Public Function Cint32(ByVal Data As UInt32) As Int32
        If Data >= 2147483648L Then
            Return Data - 4294967296L
        Else
            Return Data
        End If
    End Function

    ''' <summary>
    ''' Joins a high word and a low word into one signed 32-bit value. The UInt32 factor makes the
    ''' product 32-bit, so it can't overflow UInt16. H16 = 1 with L16 = 2 gives 65538; H16 = 65535
    ''' with L16 = 65534 gives -2.
    ''' </summary>
    Public Function CU16toInt32(ByVal H16 As UInt16, ByVal L16 As UInt16) As Int32
        Return Cint32(H16 * Convert.ToUInt32(65536) + L16)
    End Function

    ''' <summary>
    ''' Reads the configuration as a fixed series of function-3 block reads, chosen by the model
    ''' code in RealTimeData(170) and by thresholds on RealTimeData(171); the first failing read
    ''' returns False at once. Blocks land in InData at the offsets CalcPYAdr gives, and
    ''' IndataConfig is filled only after the last read, so a failure leaves it as it was. For a
    ''' plain read the progress bar climbs as high as 99; when ComCmd.WConfig is set it gets small
    ''' step values instead.
    ''' </summary>
    Public Function ReadModConfig() As Boolean
        Dim Num As Int16
        ' For TCP/IP, OpenCom can return True with the clients only just started. ReadWriteData
        ' then goes to ReadWriteDataTCP, which fails if the main client isn't connected yet.
        If Not OpenCom() Then Return False

        ' Block lengths match the gaps in the CalcPYAdr table. The block at 1000 takes 26 words
        ' into InData 0 to 25, so 1100 starts at 26; 1100 takes 13 words, so 1200 starts at 39,
        ' and so on.
        If Not ReadWriteData(ModAddr, 3, 1000, 26) Then Return False
        If Not ComCmd.WConfig Then
            frmMain.ToolStripProgressBar1.Value = 10
        Else
            frmMain.ToolStripProgressBar1.Value = 1
        End If
        If Not ReadWriteData(ModAddr, 3, 1100, 13) Then Return False
        If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 15
        If Not ReadWriteData(ModAddr, 3, 1200, 38) Then Return False
        If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 20
        If Not ReadWriteData(ModAddr, 3, 1300, 39) Then Return False
        If Not ComCmd.WConfig Then
            frmMain.ToolStripProgressBar1.Value = 25
        Else
            frmMain.ToolStripProgressBar1.Value = 2
        End If
        If Not ReadWriteData(ModAddr, 3, 1400, 19) Then Return False
        If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 30
        If Not ReadWriteData(ModAddr, 3, 1500, 7) Then Return False
        If Not ComCmd.WConfig Then
            frmMain.ToolStripProgressBar1.Value = 35
        Else
            frmMain.ToolStripProgressBar1.Value = 3
        End If
        If Not ReadWriteData(ModAddr, 3, 1600, 10) Then Return False
        If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 40
        If Not ReadWriteData(ModAddr, 3, 1700, 107) Then Return False
        If Not ComCmd.WConfig Then
            frmMain.ToolStripProgressBar1.Value = 50
        Else
            frmMain.ToolStripProgressBar1.Value = 4
        End If
        If Not ReadWriteData(ModAddr, 3, 1900, 18) Then Return False
        If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 55
        If Not ReadWriteData(ModAddr, 3, 2000, 227) Then Return False
        If Not ComCmd.WConfig Then
            frmMain.ToolStripProgressBar1.Value = 65
        Else
            frmMain.ToolStripProgressBar1.Value = 5
        End If

        ' Num shortens the block at 2500 to 120 words for the listed models and 105 for the rest.
        ' Either fits the 180-word slot from 504 to 683 that CalcPYAdr reserves, since 3000 starts
        ' at 684.
        Num = 0
        If RealTimeData(170) = 9510 Or RealTimeData(170) = 9520 Or RealTimeData(170) = 9610 Or RealTimeData(170) = 9620 Or RealTimeData(170) = 9560 _
            Or RealTimeData(170) = 9311 Or RealTimeData(170) = 9321 Or RealTimeData(170) = 9530 Or RealTimeData(170) = 9540 Then
            Num = 60
        Else
            Num = 75
        End If
        If Not ReadWriteData(ModAddr, 3, 2500, 180 - Num) Then Return False
        If Not ComCmd.WConfig Then
            frmMain.ToolStripProgressBar1.Value = 70
        Else
            frmMain.ToolStripProgressBar1.Value = 6
        End If
        If Not ReadWriteData(ModAddr, 3, 3000, 186) Then Return False
        If Not ComCmd.WConfig Then
            frmMain.ToolStripProgressBar1.Value = 75
        Else
            frmMain.ToolStripProgressBar1.Value = 7
        End If
        If Not ReadWriteData(ModAddr, 3, 4000, 10) Then Return False
        If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 76
        If Not ReadWriteData(ModAddr, 3, 4100, 10) Then Return False
        If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 77
        If Not ReadWriteData(ModAddr, 3, 4200, 10) Then Return False
        If Not ComCmd.WConfig Then
            frmMain.ToolStripProgressBar1.Value = 78
        Else
            frmMain.ToolStripProgressBar1.Value = 8
        End If

        ' These models read four more blocks, packed after 4200: 1026 at 900, 1419 at 919, 1610 at
        ' 934 and 4300 at 958.
        If RealTimeData(170) = "9510" Or RealTimeData(170) = "9520" Or RealTimeData(170) = "9610" Or RealTimeData(170) = "9620" Or RealTimeData(170) = "9560" _
            Or RealTimeData(170) = "9580" Or RealTimeData(170) = 9311 Or RealTimeData(170) = 9321 Or RealTimeData(170) = 9530 Or RealTimeData(170) = 9540 Then
            If Not ReadWriteData(ModAddr, 3, 1026, 19) Then Return False
            If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 80
            If Not ReadWriteData(ModAddr, 3, 1419, 15) Then Return False
            If Not ComCmd.WConfig Then
                frmMain.ToolStripProgressBar1.Value = 81
            Else
                frmMain.ToolStripProgressBar1.Value = 9
            End If
            If Not ReadWriteData(ModAddr, 3, 1610, 24) Then Return False
            If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 82
            If Not ReadWriteData(ModAddr, 3, 4300, 104) Then Return False
            If Not ComCmd.WConfig Then
                frmMain.ToolStripProgressBar1.Value = 84
            Else
                frmMain.ToolStripProgressBar1.Value = 10
            End If
        End If

        ' Model 9120 reads a shorter 1419 block, which CalcPYAdr places at 1062 right after the
        ' 4300 slot, and then 2227 at 1068.
        If RealTimeData(170) = 9120 Then
            If Not ReadWriteData(ModAddr, 3, 1419, 6) Then Return False
            If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 96
            If Not ReadWriteData(ModAddr, 3, 2227, 90) Then Return False
            If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 99
        End If

        If RealTimeData(170) = 9311 Or RealTimeData(170) = 9321 Then
            If Not ReadWriteData(ModAddr, 3, 1634, 25) Then Return False
            If Not ComCmd.WConfig Then
                frmMain.ToolStripProgressBar1.Value = 85
            Else
                frmMain.ToolStripProgressBar1.Value = 12
            End If
            If Not ReadWriteData(ModAddr, 3, 1918, 64) Then Return False
            If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 86
            If Not ReadWriteData(ModAddr, 3, 4600, 60) Then Return False
            If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 87
            ' For 9311 and 9321, the blocks from 5000 up are read only when RealTimeData(171) is
            ' 13 or more.
            If RealTimeData(171) >= 13 Then
                If Not ReadWriteData(ModAddr, 3, 5000, 242) Then Return False
                If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 88
                If Not ReadWriteData(ModAddr, 3, 6000, 34) Then Return False
                If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 89
            End If
            If RealTimeData(171) >= 13 Then
                If Not ReadWriteData(ModAddr, 3, 7000, 438) Then Return False
                If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 90
                If Not ReadWriteData(ModAddr, 3, 7438, 438) Then Return False
                If Not ComCmd.WConfig Then
                    frmMain.ToolStripProgressBar1.Value = 91
                Else
                    frmMain.ToolStripProgressBar1.Value = 14
                End If
            End If
        End If

        ' For these four models the 5000 and 6000 blocks are read whatever RealTimeData(171)
        ' holds.
        If RealTimeData(170) = 9510 Or RealTimeData(170) = 9520 Or RealTimeData(170) = 9530 Or RealTimeData(170) = 9540 Then
            If Not ReadWriteData(ModAddr, 3, 5000, 242) Then Return False
            If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 93
        End If
        If RealTimeData(170) = 9510 Or RealTimeData(170) = 9520 Or RealTimeData(170) = 9530 Or RealTimeData(170) = 9540 Then
            If Not ReadWriteData(ModAddr, 3, 6000, 34) Then Return False
            If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 95
        End If
        If RealTimeData(170) = 9530 Or RealTimeData(170) = 9540 Then
            If Not ReadWriteData(ModAddr, 3, 7000, 438) Then Return False
            If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 96
            If Not ReadWriteData(ModAddr, 3, 7438, 438) Then Return False
            If Not ComCmd.WConfig Then
                frmMain.ToolStripProgressBar1.Value = 98
            Else
                frmMain.ToolStripProgressBar1.Value = 14
            End If
        End If

        ' This check goes by the saved model name in InitValue(0), not by the code read from the
        ' device.
        If InitValue(0) = "HGM9510" Or InitValue(0) = "HGM9520" Or InitValue(0) = "HGM9530" Or InitValue(0) = "HGM9540" Then
            If RealTimeData(171) >= 34 Then
                If Not ReadWriteData(ModAddr, 3, 1113, 4) Then Return False
            End If
        End If
        If InitValue(0) = "HGM9310MPU(CAN)" Or InitValue(0) = "HGM9320MPU(CAN)" Then
            If RealTimeData(171) >= 25 Then
                If Not ReadWriteData(ModAddr, 3, 1113, 4) Then Return False
            End If
        End If
        If RealTimeData(170) = 9311 Or RealTimeData(170) = 9321 Then
            If RealTimeData(171) >= 41 Then
                If Not ReadWriteData(ModAddr, 3, 6800, 100) Then Return False
                If Not ComCmd.WConfig Then frmMain.ToolStripProgressBar1.Value = 91
            End If
        End If
        If RealTimeData(170) = 9510 Or RealTimeData(170) = 9520 Or RealTimeData(170) = 9530 Or RealTimeData(170) = 9540 Then
            If RealTimeData(171) >= 44 Then
                If Not ReadWriteData(ModAddr, 3, 6800, 100) Then Return False
            End If
        End If
        If RealTimeData(170) = 9311 Or RealTimeData(170) = 9321 Then
            If RealTimeData(171) >= 47 Then
                ' 32768 is above the Int16 range but fits the UInt16 StartAddr. CalcPYAdr puts
                ' this block at 2563, directly after the 100-word 6800 block that starts at 2463.
                If Not ReadWriteData(ModAddr, 3, 32768, 360) Then Return False
                If Not ComCmd.WConfig Then
                    frmMain.ToolStripProgressBar1.Value = 97
                Else
                    frmMain.ToolStripProgressBar1.Value = 15
                End If
            End If
        End If
        If RealTimeData(170) = 9530 Or RealTimeData(170) = 9540 Then
            If RealTimeData(171) >= 52 Then
                ' For 9530 and 9540 this block goes to 2923, and its 346 words fill 2923 to 3268,
                ' the last index that ReadWriteData keeps in InData.
                If Not ReadWriteData(ModAddr, 3, 32768, 346) Then Return False
                If Not ComCmd.WConfig Then
                    frmMain.ToolStripProgressBar1.Value = 97
                Else
                    frmMain.ToolStripProgressBar1.Value = 15
                End If
            End If
        End If

        ' The configuration is kept apart from the live words that later reads put into InData.
        Array.Copy(InData, IndataConfig, IndataConfig.Length)

        ' A plain read also fetches PLC data through Mod_PLCReadWrite.ReadPLCData for some models
        ' at set thresholds of RealTimeData(171). If that fetch fails, the whole read fails.
        If ComCmd.RConfig Then
            If RealTimeData(170) = 9311 Or RealTimeData(170) = 9321 Then
                If RealTimeData(171) >= 12 Then
                    If Not Mod_PLCReadWrite.ReadPLCData() Then Return False
                End If
            End If
            If RealTimeData(170) = 9510 Or RealTimeData(170) = 9520 Then
                If RealTimeData(171) >= 26 Then
                    If Not Mod_PLCReadWrite.ReadPLCData() Then Return False
                End If
            End If
            If RealTimeData(170) = 9530 Or RealTimeData(170) = 9540 Then
                If RealTimeData(171) >= 26 Then
                    If Not Mod_PLCReadWrite.ReadPLCData() Then Return False
                End If
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Moves one request over serial or USB, split into frames of up to 93 words for function 3,
    ''' with up to three attempts counted over the whole call. Each frame is address, function,
    ''' start, count and CRC. The reply is CRC-checked and its big-endian words go into InData at
    ''' the CalcPYAdr offset plus j, the number of words already done. A caller may pass ByteNum,
    ''' the reply length; otherwise it is worked out from the function. ComStyle 3 goes to
    ''' ReadWriteDataTCP instead.
    ''' </summary>
    Public Function ReadWriteData(ByVal Addr As Byte, FunNum As Byte, StartAddr As UInt16, DataLeng As UInt16, Optional ByteNum As UInt16 = 0) As Boolean
        Dim InByte() As Byte = New Byte(7) {}
        Dim TxBuf() As Byte
        Dim ReadByteNum As UInt16
        Dim j As UInt16 = 0
        Dim I As UInt16
        Dim ReadNum As UInt16 = 0
        Dim StartAddr0 As UInt16
        Dim PerTimesNum As UInt16 = 0
        Dim PerTimesDatalen As UInt16
        Dim ReFlag As Boolean
        Dim ReFunNum As Byte = 3
        Dim SendByteNum As UInt16
        Dim PY As UInt16

        StartAddr0 = 0
        Dim m As UInt16

        ' Over TCP/IP the Modbus TCP client builds the frames.
        If NorleNix.Common.ComStyle = 3 Then Return ReadWriteDataTCP(Addr, FunNum, StartAddr, DataLeng, ByteNum)
        ' Any runtime error jumps to l1, which reports the current ReFlag and clears Com_Hold.
        On Error GoTo l1
        ' Com_Hold marks a transfer in progress for NorleNix.Common. It is cleared at l1 and
        ' before each function-4 early return.
        NorleNix.Common.Com_Hold = True

        While True
            PerTimesDatalen = 93  '每个帧传送数据波特数
            ' YzCode wraps from 255 to 0 and is then incremented, so frames carry tags 1 to 255,
            ' never 0. The tag replaces the caller's Addr in the frame, and retries of one frame
            ' reuse it.
            If NorleNix.Common.YzCode = &HFF Then
                NorleNix.Common.YzCode = 0
            End If
            NorleNix.Common.YzCode = NorleNix.Common.YzCode + 1
            Addr = NorleNix.Common.YzCode
            ' Only function 3 is split into frames. A DataLeng of 227 becomes frames of 93, 93 and
            ' 41 words, with j at 0, 93 and 186.
            If DataLeng > PerTimesDatalen And FunNum = 3 Then
                ReadNum = PerTimesDatalen
            Else
                ReadNum = DataLeng
            End If

            While True
                ReFlag = False
                ' A failed serial open in OpenCom leaves Com_Err set, and the transfer is given up
                ' before anything is sent.
                If NorleNix.Common.Com_Err Then GoTo l1
                ' For functions 3 and 4 the reply holds address, function, byte count, 2 bytes per
                ' word and a 2-byte CRC: 93 words give ByteNum 191 and ReadByteNum 186, with data
                ' from byte 3. Functions 5 and 6 expect an 8-byte echo, whose payload is taken
                ' from byte 4 or byte 3.
                If ByteNum = 0 Then
                    If FunNum = 3 Or FunNum = 4 Then
                        ByteNum = ReadNum * 2 + 5
                        ReadByteNum = ByteNum - 5
                        SendByteNum = 3
                    ElseIf FunNum = 5 Then
                        ByteNum = 8
                        ReadByteNum = ByteNum - 6
                        SendByteNum = 4
                    ElseIf FunNum = 6 Then
                        ByteNum = 8
                        ReadByteNum = ByteNum - 6
                        SendByteNum = 3
                    End If
                Else
                    ' When the caller gives the length, function 12 replies carry 4 overhead bytes
                    ' with data from byte 2; all others carry 5 with data from byte 3.
                    If FunNum = 12 Then
                        ReadByteNum = ByteNum - 4
                        SendByteNum = 2
                    Else
                        ReadByteNum = ByteNum - 5
                        SendByteNum = 3
                    End If
                End If
                ' ComStyle 3 has already returned, so this frame is built for every call that gets
                ' here.
                If NorleNix.Common.ComStyle <> 3 Then
                    ReDim InByte(7)
                    InByte(0) = Addr
                    InByte(1) = FunNum 'Param.Fun_03
                    ' The address advances by j for each frame: a start of 2000 with j = 93 sends
                    ' 2093, as the bytes 08h and 2Dh.
                    InByte(2) = ((StartAddr + j) >> 8)
                    InByte(3) = ((StartAddr + j) And &HFF)
                    InByte(4) = ReadNum >> 8
                    InByte(5) = ReadNum And &HFF
                    ' This is CRC-16/Modbus: both registers are preset to FFh, each byte goes
                    ' through Calc_CRC, and the low byte is sent first.
                    CRCH = 255
                    CRCL = 255
                    Calc_CRC(InByte(0)) '算CRC码
                    Calc_CRC(InByte(1)) '算CRC码
                    Calc_CRC(InByte(2)) '算CRC码
                    Calc_CRC(InByte(3)) '算CRC码
                    Calc_CRC(InByte(4)) '算CRC码
                    Calc_CRC(InByte(5)) '算CRC码
                    InByte(6) = CRCL
                    InByte(7) = CRCH
                End If

                ' With encryption on, the request goes through NativeMethods.encode, and the reply
                ' length is padded to match further down.
                If NorleNix.Common.isEncrypted Then
                    InByte = NorleNix.NativeMethods.encode(InByte)
                End If
                ' For USB, a failed WriteReport is tried once more after 5 ms; a second failure
                ' ends the call as failed.
                Select Case NorleNix.Common.ComStyle
                    Case 2 'USB
                        If USB_HID_4000N.WriteReport(InByte) = 0 Then
                            Threading.Thread.Sleep(5)
                            If USB_HID_4000N.WriteReport(InByte) = 0 Then
                                GoTo l1
                            End If
                        End If
                End Select
                ' If ByteNum is still 0, as for an unlisted function with no length from the
                ' caller, nothing is awaited and False comes back.
                If ByteNum = 0 Then Return ReFlag
                ' m keeps the plain reply length so that it can be restored after decoding.
                m = ByteNum
                If NorleNix.Common.isEncrypted Then
                    ' Pads the length to the next whole 16-byte block and always adds one: 191
                    ' becomes 192, and 192 becomes 208.
                    ByteNum = (ByteNum \ 16 + 1) * 16
                End If
                TxBuf = InByte
                ' A fresh, zeroed buffer of the expected size receives the reply.
                ReDim InByte(ByteNum - 1)
                NorleNix.Common.Tmr_Rxd_Flag = False
                ' One frame gets 500 ms; Tmr_Rxd_Tick raises the flag that ends the wait.
                Tmr_Rxd.Interval = 500
                Tmr_Rxd.Enabled = True
                Select Case NorleNix.Common.ComStyle
                    Case 2
                        ' Each pass tries two reads 10 ms apart, then pumps messages so the timer
                        ' can tick.
                        While Not NorleNix.Common.Tmr_Rxd_Flag
                            If USB_HID_4000N.ReadReport(InByte) Then Exit While
                            Threading.Thread.Sleep(10)
                            If USB_HID_4000N.ReadReport(InByte) Then Exit While
                            Application.DoEvents()
                        End While
                        ' The timer is stopped so that a late tick can't cut short the next
                        ' frame's wait.
                        Tmr_Rxd.Enabled = False
                End Select

                ' A function-4 reply with 132 in the function byte (4 with the high bit set, a
                ' Modbus exception reply) sets ErrorFunNumFlag and returns True: the exchange
                ' worked but the request was refused, so callers must check the flag. A zero
                ' there, as in a buffer nothing was read into, is retried while OtherContr is set
                ' and tries remain; otherwise it is handled the same way.
                If FunNum = 4 Then
                    ErrorFunNumFlag = False
                    If InByte(1) = 132 Then
                        ErrorFunNumFlag = True
                        NorleNix.Common.Com_Hold = False
                        Return True
                    ElseIf InByte(1) = 0 Then
                        If OtherContr Then
                            ReFunNum = ReFunNum - 1
                            If ReFunNum > 0 Then
                                Continue While
                            End If
                            ErrorFunNumFlag = True
                            NorleNix.Common.Com_Hold = False
                            Return True
                        Else
                            ErrorFunNumFlag = True
                            NorleNix.Common.Com_Hold = False
                            Return True
                        End If

                    End If
                End If
                '命令功能码错误处理结束

                '***********************************解密
                If NorleNix.Common.isEncrypted Then
                    ' Decoding restores the plain length m before the CRC check.
                    ByteNum = m
                    InByte = NorleNix.NativeMethods.decode(InByte, ByteNum)
                End If

                ' The CRC runs over all but the last two bytes, and those two must equal CRCL and
                ' then CRCH.
                CRCH = 255
                CRCL = 255
                For I = 0 To ByteNum - 3
                    Calc_CRC(InByte(I)) '算CRC码
                Next
                PY = 0
                ' InData is held at 3269 words, enough for the last slot CalcPYAdr gives (2923
                ' plus 346). ReDim Preserve grows a shorter array, such as the one
                ' ReadWriteDataUSB, ReadWriteDataCOM or ReadMoudleInfo1 leaves, and keeps its
                ' words.
                ReDim Preserve InData(3268) '取得读数据功能码
                If (InByte(ByteNum - 2) = CRCL) And (InByte(ByteNum - 1) = CRCH) Then
                    ' PY stays 0 unless one of the read flags that CalcPYAdr tests is set and the
                    ' address is in its table. StartAddr is passed without j, and j is added per
                    ' word.
                    CalcPYAdr(StartAddr, PY)
                    For I = 0 To ReadByteNum - 1 Step 2
                        ' Words are big-endian: the bytes 12h and 34h give 1234h, which is 4660.
                        InData(PY + I \ 2 + j) = InByte(I + SendByteNum)
                        InData(PY + I \ 2 + j) = (InData(PY + I \ 2 + j) << 8) + InByte(I + SendByteNum + 1)
                    Next
                    ReFlag = True
                End If
                ' A CRC mismatch retries the same frame. ReFunNum starts at 3 and is never reset,
                ' so three failures in total, over all frames, end the call.
                If ReFlag = False Then
                    ReFunNum = ReFunNum - 1
                    If ReFunNum > 0 Then
                        Continue While
                    Else
                        GoTo l1
                    End If
                Else
                    Exit While
                End If
            End While
            ' For the next frame, j moves on by 93, DataLeng drops by 93, and ByteNum is cleared
            ' so the length is worked out again, even if the caller gave it for the first frame.
            If DataLeng > PerTimesDatalen And (FunNum <> 1 And FunNum <> 5 And FunNum <> 6) Then
                j = j + PerTimesDatalen
                DataLeng = DataLeng - PerTimesDatalen
                ByteNum = 0
            Else
                Exit While
            End If
        End While
' ComData_Err mirrors the result for code that checks the link afterwards.
l1:
        If ReFlag = False Then  ''没通信上
            NorleNix.Common.ComData_Err = True
        Else
            NorleNix.Common.ComData_Err = False
        End If
        NorleNix.Common.Com_Hold = False
        Return ReFlag
    End Function

    ''' <summary>
    ''' Exchanges one USB HID frame per call, with up to three attempts through l2 and a 2 s wait
    ''' for each. Besides 16-bit address reads and writes, it builds function 9 with a 32-bit
    ''' address, and function 10, which carries data bytes from ByteDatas. Reply words go into
    ''' InData from index 0, not through CalcPYAdr, and InData is resized to exactly the words
    ''' received.
    ''' </summary>
    Public Function ReadWriteDataUSB(ByVal Addr As Byte, FunNum As Byte, StartAddr As UInt64, DataLeng As UInt16, Optional ByteDatas() As Byte = Nothing _
                                     , Optional startProgressBar As Integer = -1, Optional endProgressBar As Integer = -1) As Boolean
        Dim InByte() As Byte = New Byte(7) {}
        Dim TxBuf() As Byte
        Dim ReadByteNum As UInt16
        Dim j As UInt16 = 0
        Dim I As UInt16
        Dim ReadNum As UInt16 = 0
        Dim StartAddr0 As UInt16
        Dim PerTimesNum As UInt16 = 0
        Dim PerTimesDatalen As UInt16
        Dim ReFlag As Boolean
        Dim ReFunNum As Byte = 3
        Dim SendByteNum As UInt16 = 3
        Dim ByteNum As UInt16

        StartAddr0 = 0

        On Error GoTo l1
        NorleNix.Common.Com_Hold = True

        PerTimesDatalen = 80  '每个帧传送数据波特数
        If NorleNix.Common.YzCode = &HFF Then
            NorleNix.Common.YzCode = 0
        End If
        NorleNix.Common.YzCode = NorleNix.Common.YzCode + 1
        ' As in ReadWriteData, the rolling tag in YzCode replaces Addr, and retries through l2
        ' keep the same tag.
        Addr = NorleNix.Common.YzCode

        If startProgressBar <> -1 Then
            Dim totalStep As Short = IIf(DataLeng <= PerTimesDatalen, 1, Math.Ceiling(DataLeng / PerTimesDatalen))
        End If
        ' For functions 3 and 10, requests of more than 80 units are capped at 80.
        If DataLeng > PerTimesDatalen Then
            If FunNum = 3 Or FunNum = 10 Then
                ReadNum = PerTimesDatalen
            Else
                ReadNum = DataLeng
            End If
        Else
            ReadNum = DataLeng
        End If
l2:
        ReFlag = False
        ' Function 1 replies pack 8 bits to a byte. Up to 8 bits give a 6-byte reply; 20 bits give
        ' 20 \ 8 = 2, plus 1 for the remainder, plus 5, so 8 bytes with 3 data bytes.
        If FunNum = 1 Then
            If ReadNum <= 8 Then
                ByteNum = 6
            Else
                ByteNum = ReadNum \ 8 + IIf(ReadNum Mod 8 <> 0, 1, 0) + 5

            End If

            ReadByteNum = ByteNum - 5
            SendByteNum = 3
        Else
            If FunNum = 3 Or FunNum = 4 Then
                ByteNum = ReadNum * 2 + 5
                ReadByteNum = ByteNum - 5
                SendByteNum = 3
            ElseIf FunNum = 5 Or FunNum = 6 Then
                ByteNum = 8
                ReadByteNum = ByteNum - 6
                SendByteNum = 4
            ElseIf FunNum = 9 Then
                ByteNum = 8
            ElseIf FunNum = 10 Then
                ByteNum = 8
            End If

        End If

        ' A function-9 request has 10 bytes, with a 4-byte address and a 2-byte count: StartAddr
        ' 12345678h gives the bytes 12h, 34h, 56h and 78h.
        If FunNum = 9 Then
            ReDim InByte(9)
            InByte(0) = Addr
            InByte(1) = FunNum 'Param.Fun_03
            InByte(2) = StartAddr >> 24
            InByte(3) = (StartAddr >> 16) And &HFF
            InByte(4) = (StartAddr >> 8) And &HFF
            InByte(5) = StartAddr And &HFF
            InByte(6) = ReadNum >> 8
            InByte(7) = ReadNum And &HFF
            NorleNix.Common.CRCH = 255
            NorleNix.Common.CRCL = 255
            For I = 0 To 7
                NorleNix.Common.Calc_CRC(InByte(I)) '算CRC码
            Next
            InByte(8) = NorleNix.Common.CRCL
            InByte(9) = NorleNix.Common.CRCH
        ElseIf FunNum = 10 Then
            '将10设置功能码当作23处理
            If ReadNum = 0 Then Return True
            ' A zero ReadNum has already returned True without sending. The frame has 7 header
            ' bytes, ReadNum data bytes and 2 CRC bytes, so 80 data bytes make 89, and InByte(6)
            ' holds the data byte count.
            ReDim InByte(7 + ReadNum + 1)
            InByte(0) = Addr
            InByte(1) = FunNum 'Param.Fun_03
            ' In VB, + binds tighter than >>, so this is (StartAddr + j) >> 24, like the lines
            ' after it.
            InByte(2) = StartAddr + j >> 24
            InByte(3) = ((StartAddr + j) >> 16) And &HFF
            InByte(4) = ((StartAddr + j) >> 8) And &HFF
            InByte(5) = (StartAddr + j) And &HFF
            InByte(6) = ReadNum
            For I = 0 To ReadNum - 1
                InByte(7 + I) = ByteDatas(I + j)
            Next
            NorleNix.Common.CRCH = 255
            NorleNix.Common.CRCL = 255
            For I = 0 To 6 + ReadNum
                NorleNix.Common.Calc_CRC(InByte(I)) '算CRC码
            Next
            InByte(7 + ReadNum) = NorleNix.Common.CRCL
            InByte(8 + ReadNum) = NorleNix.Common.CRCH
        Else

            ReDim InByte(7)
            InByte(0) = Addr
            InByte(1) = FunNum 'Param.Fun_03
            InByte(2) = (StartAddr + j) >> 8
            InByte(3) = ((StartAddr + j) And &HFF)
            InByte(4) = ReadNum >> 8
            InByte(5) = ReadNum And &HFF
            NorleNix.Common.CRCH = 255
            NorleNix.Common.CRCL = 255
            NorleNix.Common.Calc_CRC(InByte(0)) '算CRC码
            NorleNix.Common.Calc_CRC(InByte(1)) '算CRC码
            NorleNix.Common.Calc_CRC(InByte(2)) '算CRC码
            NorleNix.Common.Calc_CRC(InByte(3)) '算CRC码
            NorleNix.Common.Calc_CRC(InByte(4)) '算CRC码
            NorleNix.Common.Calc_CRC(InByte(5)) '算CRC码
            InByte(6) = NorleNix.Common.CRCL
            InByte(7) = NorleNix.Common.CRCH
        End If
        If NorleNix.Common.isEncrypted Then
            InByte = NorleNix.NativeMethods.encode(InByte)
        End If
        ' Styles 2 and 3 both go through USB HID here, with up to three writes 5 ms apart.
        Select Case NorleNix.Common.ComStyle
            Case 2, 3
                If USB_HID_4000N.WriteReport(InByte) = 0 Then
                    Threading.Thread.Sleep(5)
                    If USB_HID_4000N.WriteReport(InByte) = 0 Then
                        Threading.Thread.Sleep(5)
                        If USB_HID_4000N.WriteReport(InByte) = 0 Then
                            GoTo l1
                        End If
                    End If
                End If
        End Select

        TxBuf = InByte
        ReDim InByte(ByteNum - 1)
        NorleNix.Common.Tmr_Rxd_Flag = False
        Tmr_Rxd.Interval = 2000
        Tmr_Rxd.Enabled = True
        Select Case NorleNix.Common.ComStyle
            Case 2, 3
                ' Each pass makes up to three read attempts 5 ms apart, pumping messages between
                ' them so the 2 s timer can tick.
                While Not NorleNix.Common.Tmr_Rxd_Flag
                    If USB_HID_4000N.ReadReport(InByte) Then Exit While
                    Thread.Sleep(5)
                    Application.DoEvents()
                    If USB_HID_4000N.ReadReport(InByte) Then Exit While
                    Application.DoEvents()
                    System.Threading.Thread.Sleep(5)
                    If USB_HID_4000N.ReadReport(InByte) Then Exit While
                    Application.DoEvents()
                End While
                Tmr_Rxd.Enabled = False
        End Select
        ' InData ends up holding exactly the words of this reply: function 4 with 20 words gives
        ' ByteNum 45 and ReadByteNum 40, so InData becomes InData(0 To 19). A longer InData, such
        ' as a configuration from ReadModConfig, is cut to that size.
        ReDim Preserve InData(ReadByteNum / 2 - 1 + j)

        NorleNix.Common.CRCH = 255
        NorleNix.Common.CRCL = 255
        For I = 0 To ByteNum - 3
            NorleNix.Common.Calc_CRC(InByte(I)) '算CRC码
            Application.DoEvents()
        Next

        If (InByte(ByteNum - 2) = NorleNix.Common.CRCL) And (InByte(ByteNum - 1) = NorleNix.Common.CRCH) Then
            '取得读数据功能码
            For I = 0 To ReadByteNum - 1 Step 2
                InData(I \ 2 + j) = InByte(I + SendByteNum)
                InData(I \ 2 + j) = (InData(I \ 2 + j) << 8) + InByte(I + SendByteNum + 1)
            Next
            ReFlag = True
        End If

        ' A first word of zero sets ErrorFunNumFlag, and this test runs whether or not the CRC
        ' matched.
        If InData(0) <> 0 Then
            ErrorFunNumFlag = False
        Else
            ErrorFunNumFlag = True
        End If
        ' A CRC mismatch rebuilds and resends the frame while ReFunNum, which starts at 3, stays
        ' above 0.
        If ReFlag = False Then
            ReFunNum = ReFunNum - 1
            If ReFunNum > 0 Then
                GoTo l2
            End If
        End If
l1:
        If ReFlag = False Then
            NorleNix.Common.ComData_Err = True
        Else
            NorleNix.Common.ComData_Err = False
        End If
        NorleNix.Common.Com_Hold = False
        Return ReFlag
    End Function

    ''' <summary>
    ''' The serial counterpart of ReadWriteDataUSB, on NorleNix.Common.COM. It sends one frame of up
    ''' to 120 units, encoded when isEncrypted, waits up to 2 s and makes three attempts. The input
    ''' buffer is emptied before sending so old bytes can't pass for the reply. Reply words go into
    ''' InData from index 0, with InData resized to their count.
    ''' </summary>
    Public Function ReadWriteDataCOM(ByVal Addr As Byte, FunNum As Byte, StartAddr As UInt64, DataLeng As UInt16, Optional ByteDatas() As Byte = Nothing _
                                     , Optional startProgressBar As Integer = -1, Optional endProgressBar As Integer = -1) As Boolean
        Dim InByte() As Byte
        Dim TxBuf() As Byte
        Dim ReadByteNum As UInt16
        Dim j As UInt16 = 0
        Dim I As UInt16
        Dim ReadNum As UInt16 = 0
        Dim StartAddr0 As UInt16
        Dim PerTimesNum As UInt16 = 0
        Dim PerTimesDatalen As UInt16
        Dim ReFlag As Boolean
        Dim ReFunNum As Byte = 3
        Dim SendByteNum As UInt16 = 3
        Dim ByteSend As UInt16
        Dim ByteNum As UInt16

        StartAddr0 = 0

        On Error GoTo l0
        NorleNix.Common.Com_Hold = True
        PerTimesDatalen = 120  '每个帧传送数据波特数
        If startProgressBar <> -1 Then
            Dim totalStep As Short = IIf(DataLeng <= PerTimesDatalen, 1, Math.Ceiling(DataLeng / PerTimesDatalen))
        End If
        If DataLeng > PerTimesDatalen Then
            If FunNum = 3 Or FunNum = 10 Then
                ReadNum = PerTimesDatalen
            Else
                ReadNum = DataLeng
            End If
        Else
            ReadNum = DataLeng
        End If
l2:
        ReFlag = False
        If FunNum = 1 Then
            If ReadNum <= 8 Then
                ByteNum = 6
            Else
                ByteNum = ReadNum \ 8 + IIf(ReadNum Mod 8 <> 0, 1, 0) + 5

            End If
            ReadByteNum = ByteNum - 5
            SendByteNum = 3
        Else
            If FunNum = 3 Or FunNum = 4 Then
                ByteNum = ReadNum * 2 + 5
                ReadByteNum = ByteNum - 5
                SendByteNum = 3
            ElseIf FunNum = 5 Or FunNum = 6 Then
                ByteNum = 8
                ReadByteNum = ByteNum - 6
                SendByteNum = 4
            ElseIf FunNum = 9 Then
                ByteNum = 8
            ElseIf FunNum = 10 Then
                ByteNum = 8
            End If

        End If

        If FunNum = 9 Then
            ReDim InByte(9)
            InByte(0) = Addr
            InByte(1) = FunNum 'Param.Fun_03
            InByte(2) = StartAddr >> 24
            InByte(3) = (StartAddr >> 16) And &HFF
            InByte(4) = (StartAddr >> 8) And &HFF
            InByte(5) = StartAddr And &HFF
            InByte(6) = ReadNum >> 8
            InByte(7) = ReadNum And &HFF
            NorleNix.Common.CRCH = 255
            NorleNix.Common.CRCL = 255
            For I = 0 To 7
                NorleNix.Common.Calc_CRC(InByte(I)) '算CRC码
            Next
            InByte(8) = NorleNix.Common.CRCL
            InByte(9) = NorleNix.Common.CRCH
        ElseIf FunNum = 10 Then
            '将10设置功能码当作23处理
            If ReadNum = 0 Then Return True
            ReDim InByte(7 + ReadNum + 1)
            InByte(0) = Addr
            InByte(1) = FunNum 'Param.Fun_03
            InByte(2) = StartAddr + j >> 24
            InByte(3) = ((StartAddr + j) >> 16) And &HFF
            InByte(4) = ((StartAddr + j) >> 8) And &HFF
            InByte(5) = (StartAddr + j) And &HFF
            InByte(6) = ReadNum
            For I = 0 To ReadNum - 1
                InByte(7 + I) = ByteDatas(I + j)
            Next
            NorleNix.Common.CRCH = 255
            NorleNix.Common.CRCL = 255
            For I = 0 To 6 + ReadNum
                NorleNix.Common.Calc_CRC(InByte(I)) '算CRC码
            Next
            InByte(7 + ReadNum) = NorleNix.Common.CRCL
            InByte(8 + ReadNum) = NorleNix.Common.CRCH
        Else

            ReDim InByte(7)
            InByte(0) = Addr
            InByte(1) = FunNum 'Param.Fun_03
            InByte(2) = (StartAddr + j) >> 8
            InByte(3) = ((StartAddr + j) And &HFF)
            InByte(4) = ReadNum >> 8
            InByte(5) = ReadNum And &HFF
            NorleNix.Common.CRCH = 255
            NorleNix.Common.CRCL = 255
            NorleNix.Common.Calc_CRC(InByte(0)) '算CRC码
            NorleNix.Common.Calc_CRC(InByte(1)) '算CRC码
            NorleNix.Common.Calc_CRC(InByte(2)) '算CRC码
            NorleNix.Common.Calc_CRC(InByte(3)) '算CRC码
            NorleNix.Common.Calc_CRC(InByte(4)) '算CRC码
            NorleNix.Common.Calc_CRC(InByte(5)) '算CRC码
            InByte(6) = NorleNix.Common.CRCL
            InByte(7) = NorleNix.Common.CRCH
        End If
        If NorleNix.Common.isEncrypted Then
            InByte = NorleNix.NativeMethods.encode(InByte)
        End If
        ' The 1 s timeouts bound the blocking Write and Read calls; the wait for the reply is
        ' timed by Tmr_Rxd.
        NorleNix.Common.COM.WriteTimeout = 1000
        NorleNix.Common.COM.ReadTimeout = 1000
        NorleNix.Common.COM.DiscardOutBuffer()
        NorleNix.Common.COM.DiscardInBuffer()

        NorleNix.Common.COM.Write(InByte, 0, InByte.Length)
        ' ByteSend keeps the plain length: when encrypted, an 8-byte reply is awaited as 16 bytes
        ' and decoded back to 8.
        ByteSend = ByteNum
        If NorleNix.Common.isEncrypted Then
            ByteNum = (ByteNum \ 16 + 1) * 16
        End If
        TxBuf = InByte
        ReDim InByte(ByteNum - 1)
        NorleNix.Common.Tmr_Rxd_Flag = False
        Tmr_Rxd.Interval = 2000
        Tmr_Rxd.Enabled = True
        ' The wait ends only when exactly ByteNum bytes are buffered or the timer fires, so with
        ' any other count the full 2 s pass first.
        While Not NorleNix.Common.Tmr_Rxd_Flag
            If NorleNix.Common.COM.BytesToRead = ByteNum Then Exit While
            Application.DoEvents()
        End While
        Tmr_Rxd.Enabled = False

        ' Whatever arrived is read, up to ByteNum bytes, and the rest is discarded so the next
        ' call starts clean.
        If NorleNix.Common.COM.BytesToRead Then NorleNix.Common.COM.Read(InByte, 0, ByteNum)
        NorleNix.Common.COM.DiscardInBuffer()
        If NorleNix.Common.isEncrypted Then
            ByteNum = ByteSend
            InByte = NorleNix.NativeMethods.decode(InByte, ByteNum)
        End If

        ' As in ReadWriteDataUSB, InData is resized to hold just the words of this reply.
        ReDim Preserve InData(ReadByteNum / 2 - 1 + j)
        NorleNix.Common.CRCH = 255
        NorleNix.Common.CRCL = 255
        For I = 0 To ByteNum - 3
            NorleNix.Common.Calc_CRC(InByte(I)) '算CRC码
            Application.DoEvents()
        Next

        If (InByte(ByteNum - 2) = NorleNix.Common.CRCL) And (InByte(ByteNum - 1) = NorleNix.Common.CRCH) Then
            '取得读数据功能码
            For I = 0 To ReadByteNum - 1 Step 2
                InData(I \ 2 + j) = InByte(I + SendByteNum)
                InData(I \ 2 + j) = (InData(I \ 2 + j) << 8) + InByte(I + SendByteNum + 1)
            Next
            ReFlag = True
        End If

        If InData(0) <> 0 Then
            ErrorFunNumFlag = False
        Else
            ErrorFunNumFlag = True
        End If
        ' A failed check resends from l2, with the same tag, while attempts remain.
        If ReFlag = False Then
            ReFunNum = ReFunNum - 1
            If ReFunNum > 0 Then
                GoTo l2
            End If
        End If
l0:
        If ReFlag = False Then
            NorleNix.Common.ComData_Err = True
        Else
            NorleNix.Common.ComData_Err = False
        End If
        NorleNix.Common.Com_Hold = False
        Return ReFlag
    End Function

    ''' <summary>
    ''' Gives the InData offset of a block by its start register, for ReadWriteData and the TCP
    ''' readers, but only while one of the read flags is set. Otherwise, and for an address not
    ''' listed, HGM7200_PY keeps the caller's value, which each caller sets to 0. The offsets pack
    ''' ReadModConfig's blocks end to end: the block at 1000 is 26 words, so 1100 starts at 26, and
    ''' the 186-word block 3000 starts at 684, which puts 4000 at 870. Moving a block or changing
    ''' its length moves every slot after it.
    ''' </summary>
    Public Sub CalcPYAdr(ByRef StartAddr As UInt16, ByRef HGM7200_PY As UInt16)
        Dim ModbusAdr As UInt16 = StartAddr
        Dim IsRead As Boolean = ComCmd.RConfig Or ComCmd.RModeConfig Or ReadSyncFlag Or ReadAIN24Flag Or ReadAIN24Flag Or ReadAIN8Flag

        If IsRead Then
            Select Case ModbusAdr
                ' Address 0 and JianKongAddr also start at offset 0.
                Case 1000, 0, Mod_ComProtocol.JianKongAddr
                    HGM7200_PY = 0
                Case 1100
                    HGM7200_PY = 26
                Case 1200
                    HGM7200_PY = 39
                Case 1300
                    HGM7200_PY = 77
                Case 1400
                    HGM7200_PY = 116
                Case 1500
                    HGM7200_PY = 135
                Case 1600
                    HGM7200_PY = 142
                Case 1700
                    HGM7200_PY = 152
                Case 1900
                    HGM7200_PY = 259
                Case 2000
                    HGM7200_PY = 277
                Case 2500
                    HGM7200_PY = 504
                Case 3000
                    HGM7200_PY = 684
                Case 4000
                    HGM7200_PY = 870
                Case 4100
                    HGM7200_PY = 880
                Case 4200
                    HGM7200_PY = 890
                Case 1026
                    HGM7200_PY = 900
                ' For model 9120 the short 1419 block sits at 1062, after the 4300 slot (958 plus
                ' 104). Other models use 919, right after the 19-word 1026 block at 900.
                Case 1419
                    If RealTimeData(170) = 9120 Then
                        HGM7200_PY = 1062
                    Else
                        HGM7200_PY = 919
                    End If
                Case 1610
                    HGM7200_PY = 934
                Case 4300
                    HGM7200_PY = 958
                Case 2227
                    HGM7200_PY = 1068
                Case 1634
                    HGM7200_PY = 1158
                Case 1918
                    HGM7200_PY = 1183
                Case 4600
                    HGM7200_PY = 1247
                Case 5000
                    HGM7200_PY = 1307
                Case 6000
                    HGM7200_PY = 1549
                Case 7000
                    HGM7200_PY = 1583
                Case 7438
                    HGM7200_PY = 2021
                Case 1113
                    HGM7200_PY = 2459
                Case 6800
                    HGM7200_PY = 2463
                ' 9530 and 9540 use 2923, and their 346 words end at 3268, the top index of
                ' InData. Other models use 2563, after the 6800 block (2463 plus 100).
                Case 32768
                    If RealTimeData(170) = 9530 Or RealTimeData(170) = 9540 Then
                        HGM7200_PY = 2923
                    Else
                        HGM7200_PY = 2563
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Sends function-9 or function-10 frames over USB HID, taking font data from ByteNum as a hex
    ''' string, 104 hex characters (52 bytes) per frame. j1 counts the characters already sent, and
    ''' the address moves on by j1 / 2 bytes, so the second frame starts 52 bytes further on, with
    ''' characters from 104. Success depends only on the writes: each frame then waits up to 300 ms
    ''' for a report whose content isn't examined. Links other than USB return False at once.
    ''' </summary>
    Public Function ReadWriteZiKu(ByVal Addr As Byte, FunNum As Byte, StartAddr As UInt64, DataLeng As Integer, Optional ByteNum As String = "0") As Boolean
        Dim InByte() As Byte = New Byte(0) {}
        Dim ReadByteNum As UInt16 = 0
        Dim I As UInt16
        Dim ReadNum As UInt16
        Dim j1 As UInt32 = 0

        Dim StartAddr0 As UInt32
        Dim PerTimesNum As UInt16 = 0
        Dim DataLeng1 As Integer
        Dim ReFlag As Boolean
        Dim ReFunNum As Byte = 3
        Dim SendByteNum As UInt16 = 3
        Dim PerTimesDatalen As UInt16
        StartAddr0 = 0
        DataLeng1 = DataLeng
        If USB_Com = False Then Return ReFlag

        On Error GoTo l1
        NorleNix.Common.Com_Hold = True
        While True
            '每个帧传送数据波特
            If ComCmd.WritePicture Then
                ' While WritePicture is set, the bar moves up by one per frame and wraps from 97
                ' back to 2.
                If frmMain.ToolStripProgressBar1.Value < 97 Then
                    frmMain.ToolStripProgressBar1.Value += 1
                Else
                    frmMain.ToolStripProgressBar1.Value = 2
                End If
            End If

            If NorleNix.Common.YzCode = &HFF Then
                NorleNix.Common.YzCode = 0
            End If
            NorleNix.Common.YzCode = NorleNix.Common.YzCode + 1
            Addr = NorleNix.Common.YzCode
            PerTimesDatalen = 104
            If DataLeng > PerTimesDatalen Then
                ReadNum = PerTimesDatalen
            Else
                ReadNum = DataLeng
            End If

            ReFlag = False
            If NorleNix.Common.Com_Err Then GoTo l1
            If FunNum = 9 Then
                ReDim InByte(9)
                InByte(0) = Addr
                InByte(1) = FunNum 'Param.Fun_03
                InByte(2) = StartAddr >> 24
                InByte(3) = (StartAddr >> 16) And &HFF
                InByte(4) = (StartAddr >> 8) And &HFF
                InByte(5) = StartAddr And &HFF
                InByte(6) = ReadNum >> 8
                InByte(7) = ReadNum And &HFF
                CRCH = 255
                CRCL = 255
                For I = 0 To 7
                    Calc_CRC(InByte(I)) '算CRC码
                Next
                InByte(8) = CRCL
                InByte(9) = CRCH
            ElseIf FunNum = 10 Then
                ' The frame has 7 header bytes, ReadNum / 2 data bytes and 2 CRC bytes, so 104
                ' characters give 52 data bytes and 61 bytes in all.
                ReDim InByte(7 + ReadNum / 2 + 1)
                InByte(0) = Addr
                InByte(1) = FunNum 'Param.Fun_03
                InByte(2) = (StartAddr + (j1 / 2)) >> 24
                InByte(3) = ((StartAddr + (j1 / 2)) >> 16) And &HFF
                InByte(4) = ((StartAddr + (j1 / 2)) >> 8) And &HFF
                InByte(5) = (StartAddr + (j1 / 2)) And &HFF
                InByte(6) = ReadNum / 2
                If ReadNum = 0 Then
                    InByte(7) = CByte("&h" & ByteNum.Substring(2 * j1, 2))
                Else
                    '将10设置功能码当作23处理
                    If ReadNum / 2 >= 1 Then
                        For I = 0 To ReadNum / 2 - 1
                            ' Each byte is two hex characters: with j1 = 104 and I = 0, the two
                            ' characters at 104 are parsed, so "3F" becomes 63.
                            InByte(7 + I) = CByte("&h" & ByteNum.Substring(2 * I + j1, 2))
                        Next
                    End If
                End If
                CRCH = 255
                CRCL = 255
                For I = 0 To 6 + ReadNum / 2
                    Calc_CRC(InByte(I)) '算CRC码
                Next
                InByte(7 + ReadNum / 2) = CRCL
                InByte(8 + ReadNum / 2) = CRCH
            End If

            ' A failed write ends the call as failed.
            If USB_Com Then
                If USB_HID_4000N.WriteReport(InByte) = 0 Then
                    GoTo l1
                End If
            End If

            ' The reply buffer is 10 bytes, or for function 10, ReadNum plus 9 bytes.
            ReDim InByte(9)
            If FunNum = 10 Then
                ReDim InByte(7 + ReadNum + 1)
            End If

            NorleNix.Common.Tmr_Rxd_Flag = False
            Tmr_Rxd.Interval = 300
            Tmr_Rxd.Enabled = True

            While Not NorleNix.Common.Tmr_Rxd_Flag
                If USB_HID_4000N.ReadReport(InByte) Then
                    Exit While
                End If
                If NorleNix.Common.Tmr_Rxd_Flag Then
                    Exit While
                End If
                Application.DoEvents()
            End While
            Tmr_Rxd.Enabled = False
            If NowWriteZK Then
                ' Progress runs from 30 to 100 by whole frames already done. With DataLeng1 =
                ' 1040 (10 frames), the third frame shows 30 + 2 * 70 / 10 = 44. Under one whole
                ' frame (fewer than 104 characters) it stays at 30.
                frmMain.ToolStripProgressBar1.Value = 30 + ((DataLeng1 \ PerTimesDatalen - DataLeng \ PerTimesDatalen) * 70 / Math.Max(1, DataLeng1 \ PerTimesDatalen))
            End If
            ' Both functions split the data the same way: 250 characters go as 104, 104 and 42.
            If DataLeng > PerTimesDatalen Then
                j1 = j1 + PerTimesDatalen
                DataLeng = DataLeng - PerTimesDatalen
            Else
                Exit While
            End If
        End While
        ReFlag = True

l1:
        If ReFlag = False Then  ''没通信上
            NorleNix.Common.ComData_Err = True
            NorleNix.Common.ComData_Err = True
        Else
            NorleNix.Common.ComData_Err = False
            NorleNix.Common.ComData_Err = False
        End If
        NorleNix.Common.Com_Hold = False
        NowWriteZK = False
        Return ReFlag

    End Function

    ''' <summary>
    ''' Runs on the UI thread when the interval passes. Raising the flag ends the current wait loop,
    ''' and disabling the timer makes it fire only once per start.
    ''' </summary>
    Public Sub Tmr_Rxd_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tmr_Rxd.Tick
        NorleNix.Common.Tmr_Rxd_Flag = True
        Tmr_Rxd.Enabled = False
    End Sub

    ''' <summary>
    ''' One step of CRC-16/Modbus over the module's CRCL and CRCH. The byte is XORed into the low
    ''' register, then comes eight one-bit right shifts across both bytes, each followed by an XOR
    ''' with A001h when the bit shifted out was 1. With both registers preset to FFh, feeding
    ''' "123456789" leaves CRCH at 4Bh and CRCL at 37h.
    ''' </summary>
    Public Sub Calc_CRC(ByVal Va As Byte)
        Dim i As Integer
        CRCL = CRCL Xor Va
        For i = 0 To 7
            If (CRCL And &H1) = &H1 Then
                ShiftR(CRCH, CRCL)
                CRCH = CRCH Xor &HA0
                CRCL = CRCL Xor &H1
            Else
                ShiftR(CRCH, CRCL)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shifts the 16-bit value VH:VL right by one. VL is halved first and then takes VH's low bit
    ''' as its top bit; only then is VH halved. VH = 01h with VL = 00h gives VH = 00h and VL = 80h.
    ''' </summary>
    Public Sub ShiftR(ByRef VH As Byte, ByRef VL As Byte)
        VL = VL \ 2
        If (VH And &H1) = &H1 Then VL = VL Or &H80
        VH = VH \ 2
    End Sub

    ''' <summary>
    ''' Picks a text table by the language setting: 0 gives the _C table, 2 the _TW table, and any
    ''' other value the _E table.
    ''' </summary>
    Public Function Info(ByVal inftxt As ParaSet.info_Text) As String
        If InitValue(1) = 0 Then
            Return ParaSet.info_Text_C(inftxt)
        ElseIf InitValue(1) = 2 Then
            Return ParaSet.info_Text_TW(inftxt)
        Else
            Return ParaSet.info_Text_E(inftxt)
        End If
    End Function

    ''' <summary>
    ''' Replaces the 4-bit field at bit c of a with b, keeping the bits above and below. For a =
    ''' 1234h, b = 5, c = 4: 123h And FFF0h is 120h, plus 5 is 125h, shifted left is 1250h, plus a
    ''' Mod 16 = 4 gives 1254h. b must be 0 to 15, or it spills into the next field.
    ''' </summary>
    Public Function ValueSet(ByVal a As UInt16, ByVal b As UInt16, ByVal c As UInt16) As UInt16
        Dim d As UInt16 = 15
        d = Not d
        Return ((((a >> c) And d) + b) << c) + a Mod 2 ^ c
    End Function

    ''' <summary>
    ''' Sets or clears bit b: a = 1 with b = 3 gives 9 when Checked and 1 otherwise. IIf evaluates
    ''' both arms, which does no harm here.
    ''' </summary>
    Public Function BitSet(ByVal Checked As Boolean, ByVal a As UInt16, ByVal b As UInt16) As UInt16
        Return IIf(Checked, a Or (1US << b), a And Not (1US << b))
    End Function

    ''' <summary>
    ''' Shows the switch image for bit bit1 of word Bit in BitData.
    ''' </summary>
    Public Sub DigitalDisplayN(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
        If BitDataN(Bit, bit1) Then
            Pbox.Image = My.Resources.开关_合
        Else
            Pbox.Image = My.Resources.开关_断
        End If
    End Sub

    ''' <summary>
    ''' Shows the LED image for bit number Bit, counted the way BitState counts.
    ''' </summary>
    Public Sub LedDisplay(ByRef Pbox As PictureBox, ByVal Bit As UInt16)
        If BitState(Bit) Then
            Pbox.Image = My.Resources.LED亮
        Else
            Pbox.Image = My.Resources.ULight
        End If
    End Sub

    ''' <summary>
    ''' Bit D sits in word D \ 16 with the word's two bytes swapped: positions 0 to 7 are bits 8 to
    ''' 15, and positions 8 to 15 are bits 0 to 7. D = 3 reads bit 11 of word 0, D = 19 reads bit 11
    ''' of word 1, and D = 10 reads bit 2 of word 0.
    ''' </summary>
    Public Function BitState(ByVal D As UInt16) As Boolean
        If D Mod 16 < 8 Then
            Return IIf(((BitData(D \ 16) >> (D Mod 16 + 8)) And 1) = 1, True, False)
        Else
            Return IIf(((BitData(D \ 16) >> (D Mod 16 - 8)) And 1) = 1, True, False)
        End If
    End Function

    ''' <summary>
    ''' LedDisplayN, LedDisplayN1 and LedDisplayN2 test the same BitDataN bit and differ only in the
    ''' images shown for set and clear.
    ''' </summary>
    Public Sub LedDisplayN(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
        If BitDataN(Bit, bit1) Then
            Pbox.Image = My.Resources.LED亮
        Else
            Pbox.Image = My.Resources.Green_Ulight
        End If
    End Sub

    Public Sub LedDisplayN2(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
        If BitDataN(Bit, bit1) Then
            Pbox.Image = My.Resources.BlackL
        Else
            Pbox.Image = My.Resources.ULightBlack
        End If
    End Sub

    Public Sub LedDisplayN1(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
        If BitDataN(Bit, bit1) Then
            Pbox.Image = My.Resources.LED亮
        Else
            Pbox.Image = My.Resources.ULight
        End If
    End Sub

    ''' <summary>
    ''' A plain bit test with no byte swap: D = 2 with d1 = 9 reads bit 9 of BitData(2).
    ''' </summary>
    Public Function BitDataN(ByVal D As UInt16, ByVal d1 As UInt16) As Boolean
        Return IIf(((BitData(D) >> d1) And 1) = 1, True, False)
    End Function

    ''' <summary>
    ''' Turns an event record's category num and code Num1 into text. Category 0 uses a local list
    ''' in the language from InitValue(1): 0 and 2 give Chinese text, 1 gives English, and codes run
    ''' 0 to 10 and 20 to 22; other codes or language values give "". Categories 1 to 3 map into
    ''' GetActionName's numbering. Category 1 adds 16, or maps 200 and up to 800 and up (205 gives
    ''' 805); category 2 adds 192; category 3 adds 256. Any other category gives a single space.
    ''' </summary>
    Public Function EventLogName(ByVal num As Byte, ByVal Num1 As Byte) As String
        Dim LogName As String = ""
        Select Case num
            Case 0
                If InitValue(1) = 0 Then
                    Select Case Num1
                        Case 0 : LogName = "手动开机"
                        Case 1 : LogName = "手动停机"
                        Case 2 : LogName = "自动停机"
                        Case 3 : LogName = "远端不带载开机"
                        Case 4 : LogName = "远端带载开机"
                        Case 5 : LogName = "输入口市电异常开机"
                        Case 6 : LogName = "市电异常开机"
                        Case 7 : LogName = "调度不带载开机"
                        Case 8 : LogName = "调度带载开机"
                        Case 9 : LogName = "需求开机"
                        Case 10 : LogName = "孤岛开机"
                        Case 20 : LogName = "母排合闸"
                        Case 21 : LogName = "母排分闸"
                        Case 22 : LogName = "模块上电"
                    End Select
                ElseIf InitValue(1) = 2 Then
                    Select Case Num1
                        Case 0 : LogName = "手動開機"
                        Case 1 : LogName = "手動停機"
                        Case 2 : LogName = "自動停機"
                        Case 3 : LogName = "遠端不帶載開機"
                        Case 4 : LogName = "遠端帶載開機"
                        Case 5 : LogName = "輸入口市電异常開機"
                        Case 6 : LogName = "市電异常開機"
                        Case 7 : LogName = "調度不帶載開機"
                        Case 8 : LogName = "調度帶載開機"
                        Case 9 : LogName = "需求開機"
                        Case 10 : LogName = "孤島開機"
                        Case 20 : LogName = "母排合閘"
                        Case 21 : LogName = "母排分閘"
                        Case 22 : LogName = "模塊上電"
                    End Select
                ElseIf InitValue(1) = 1 Then
                    Select Case Num1
                        Case 0 : LogName = "Manual Start"
                        Case 1 : LogName = "Manual Stop"
                        Case 2 : LogName = "Auto Stop"
                        Case 3 : LogName = "Remote Start(Off Load)"
                        Case 4 : LogName = "Remote Start(On Load)"
                        Case 5 : LogName = "Aux Mains Fail Start"
                        Case 6 : LogName = "Mains Fail Start"
                        Case 7 : LogName = "Scheduled Run Off Load"
                        Case 8 : LogName = "Scheduled Run On Load"
                        Case 9 : LogName = "Demand Start"
                        Case 10 : LogName = "Island Start"
                        Case 20 : LogName = "Bus on Load"
                        Case 21 : LogName = "Bus off Load"
                        Case 22 : LogName = "Module Power Up"
                    End Select
                End If
                Return LogName
            Case 1
                If Num1 >= 200 Then
                    Return GetActionName(800 + (Num1 - 200))
                Else
                    Return GetActionName(16 + Num1)
                End If
            Case 2
                Return GetActionName(192 + Num1)
            Case 3
                Return GetActionName(256 + Num1)
            Case Else
                Return " "
        End Select
    End Function

    ''' <summary>
    ''' Gives the mains event text for codes 0 to 11 in the language from InitValue(1); an unknown
    ''' code or language gives "".
    ''' </summary>
    Public Function EventMainName(ByVal Num1 As Byte) As String
        Dim MainName As String = ""
        If InitValue(1) = 0 Then
            Select Case Num1
                Case 0 : MainName = "市电正常"
                Case 1 : MainName = "市电异常"
                Case 2 : MainName = "市电过频"
                Case 3 : MainName = "市电过压"
                Case 4 : MainName = "市电过流"
                Case 5 : MainName = "市电欠频"
                Case 6 : MainName = "市电欠压"
                Case 7 : MainName = "市电相序错误"
                Case 8 : MainName = "市电缺相"
                Case 9 : MainName = "市电过功率"
                Case 10 : MainName = "市电频率变化"
                Case 11 : MainName = "市电矢量漂移"
            End Select
        ElseIf InitValue(1) = 2 Then
            Select Case Num1
                Case 0 : MainName = "市電正常"
                Case 1 : MainName = "市電异常"
                Case 2 : MainName = "市電過頻"
                Case 3 : MainName = "市電過壓"
                Case 4 : MainName = "市電過流"
                Case 5 : MainName = "市電欠頻"
                Case 6 : MainName = "市電欠壓"
                Case 7 : MainName = "市電相序錯誤"
                Case 8 : MainName = "市電缺相"
                Case 9 : MainName = "市電過功率"
                Case 10 : MainName = "市電頻率變化"
                Case 11 : MainName = "市電矢量漂移"
            End Select
        ElseIf InitValue(1) = 1 Then
            Select Case Num1
                Case 0 : MainName = "Mains OK"
                Case 1 : MainName = "Mains Abnormal"
                Case 2 : MainName = "Mains Over Freq"
                Case 3 : MainName = "Mains Over Voltage"
                Case 4 : MainName = "Mains Over Current"
                Case 5 : MainName = "Mains Under Freq"
                Case 6 : MainName = "Mains Under Voltage"
                Case 7 : MainName = "Mains Phase Seq Wrong"
                Case 8 : MainName = "Mains Loss of Phase"
                Case 9 : MainName = "Mains Over Power "
                Case 10 : MainName = "Mains ROCOF"
                Case 11 : MainName = "Mains Vector Shift"
            End Select
        End If
        Return MainName
    End Function

    Public Sub ReadWords()
        Dim FilePath As String
        Dim iFile1 As Short
        Dim s As Short
        Dim StrTmp As String = ""
        Dim ChangeH As Boolean
        Dim RowStart As Boolean
        Dim HOrT As Byte
        Dim ZiNum As Byte

        Dim chr_code(12) As String

        s = 0
        RowStart = False
        Try
            FilePath = Application.StartupPath & "\fonts.h"
            iFile1 = FreeFile()
            FileOpen(iFile1, FilePath, OpenMode.Input)
            StrWord = ""

            While Not EOF(iFile1)
                My.Application.DoEvents()
                Input(iFile1, StrTmp)
                If ChangeH = False Then
                    If InStr(StrTmp, "/*") > 0 Then
                        RowStart = True
                    ElseIf RowStart Then
                        If InStr(StrTmp, "*/") > 0 Then
                            RowStart = False
                            ChangeH = True
                            For s = 1 To Len(StrWord)
                                StrWordUcode = StrWordUcode & Hex(AscW(Mid(StrWord, s, 1)))  '构建全局
                            Next
                        Else
                            StrWord &= Trim(StrTmp)
                        End If
                    End If

                Else
                    ' Str puts a leading space before a non-negative number, hence the LTrim. With
                    ' Wi = 5 the marker looked for is //5; Wi then becomes 6, so the glyph goes to
                    ' Hzk row 5. Only the next expected number matches.
                    If InStr(StrTmp, "//" & LTrim(Str(Wi))) > 0 Then  ''' When the text line is "//N"
                        '初始化所有参数
                        HOrT = 0
                        RowStart = True
                        Wi = Wi + 1
                        ZiNum = 0
                    Else
                        If RowStart = True And HOrT = 0 Then
                            StrTmp = LTrim(StrTmp)
                            ' A byte field needs more than 3 characters. Mid from the third
                            ' character takes the two hex digits after the 0x, so "0x3F" gives 63.
                            If StrTmp.Length > 3 Then
                                Hzk(Wi - 1, ZiNum) = CByte("&h" & Mid(StrTmp, 3, 2))
                                ZiNum = ZiNum + 1
                            End If

                            ' 24 bytes close an Hzk entry, and further fields are ignored until
                            ' the next marker.
                            If ZiNum >= 24 Then
                                RowStart = False
                            End If

                        Else
                            ' The marker holds Si as two hex digits: with Si = 10 the code looks
                            ' for --0AH and files the next 12 bytes in Ezk row 10.
                            If InStr(StrTmp, "--" & Hex(Si \ 16) & Hex(Si Mod 16) & "H") > 0 Then
                                '初始化所有参数
                                HOrT = 1
                                RowStart = True
                                Si = Si + 1
                                ZiNum = 0
                            Else
                                If RowStart = True And HOrT = 1 Then
                                    StrTmp = LTrim(StrTmp)
                                    If StrTmp.Length > 3 Then
                                        Ezk(Si - 1, ZiNum) = CByte("&h" & Mid(StrTmp, 3, 2))
                                        ZiNum = ZiNum + 1
                                    End If

                                    If ZiNum >= 12 Then
                                        RowStart = False
                                    End If
                                Else
                                    If InStr(StrTmp, "Tzk") > 0 Then
                                        HOrT = 2
                                    Else
                                        ' Inside the Tzk part, any line holding // starts the next
                                        ' entry, whatever follows the slashes.
                                        If HOrT = 2 And InStr(StrTmp, "//") > 0 Then
                                            RowStart = True
                                            Oi = Oi + 1
                                            ZiNum = 0
                                        Else
                                            If RowStart = True And HOrT = 2 Then
                                                StrTmp = LTrim(StrTmp)
                                                If StrTmp.Length > 3 Then
                                                    Tzk(Oi - 1, ZiNum) = CByte("&h" & Mid(StrTmp, 3, 2))
                                                    ZiNum = ZiNum + 1
                                                End If

                                                If ZiNum >= 24 Then
                                                    RowStart = False
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End While

            Dim arrFiles(0) As Integer
            arrFiles(0) = iFile1
            FileClose(arrFiles)
        Catch ex As Exception
            ' On any error, the user gets the localized font-file message and the file is closed.
            s = Err.LastDllError
            MsgBox(Info(ParaSet.info_Text.字库不正确_请与厂家联系), MsgBoxStyle.Critical)
            Dim arrFiles1(0) As Integer
            arrFiles1(0) = iFile1
            FileClose(arrFiles1)
        End Try
    End Sub

    ''' <summary>
    ''' Returns byte Num of a config area that starts at word InDataStart of IndataConfig, high byte
    ''' first: Num 0 is the high byte of the first word, and Num 3 is the low byte of the second
    ''' word.
    ''' </summary>
    Public Function ByteData(ByVal InDataStart As Mod_ComProtocol.HGM7200_Config_GSM, ByVal Num As Byte) As Byte
        If Num Mod 2 = 0 Then
            ByteData = IndataConfig(InDataStart + Num \ 2) >> 8
        Else
            ByteData = IndataConfig(InDataStart + Num \ 2) And &HFF
        End If
    End Function

    ''' <summary>
    ''' Uses the same addressing with the low byte first: Num 0 is the low byte of the first word.
    ''' </summary>
    Public Function ByteDataG(ByVal InDataStart As Mod_ComProtocol.HGM7200_Config_GSM, ByVal Num As Byte) As Byte
        If Num Mod 2 = 0 Then
            ByteDataG = IndataConfig(InDataStart + Num \ 2) And &HFF
        Else
            ByteDataG = IndataConfig(InDataStart + Num \ 2) >> 8
        End If
    End Function

    ''' <summary>
    ''' Works like ByteData, for areas numbered by HGM7200_Config_Sensor.
    ''' </summary>
    Public Function ByteDataN(ByVal InDataStart As Mod_ComProtocol.HGM7200_Config_Sensor, ByVal Num As Byte) As Byte
        If Num Mod 2 = 0 Then
            ByteDataN = IndataConfig(InDataStart + Num \ 2) >> 8
        Else
            ByteDataN = IndataConfig(InDataStart + Num \ 2) And &HFF
        End If
    End Function

    ''' <summary>
    ''' Returns the output name for a code in the current language, minus its first four characters.
    ''' </summary>
    Public Function OutItemStr(ByVal data As UInt16) As String
        If InitValue(1) = 0 Then
            Return MonitoringControl.Output_C(data).Substring(4)
        ElseIf InitValue(1) = 2 Then
            Return MonitoringControl.Output_TW(data).Substring(4)
        Else
            Return MonitoringControl.Output_E(data).Substring(4)
        End If
    End Function

    ''' <summary>
    ''' Works like OutItemStr for inputs, minus three characters; on any error it returns the name
    ''' for entry 0 instead.
    ''' </summary>
    Public Function DInItemStr(ByVal data As UInt16) As String
        Try
            If InitValue(1) = 0 Then
                Return MonitoringControl.Input_C(data).Substring(3)
            ElseIf InitValue(1) = 2 Then
                Return MonitoringControl.Input_TW(data).Substring(3)
            Else
                Return MonitoringControl.Input_E(data).Substring(3)
            End If
        Catch ex As Exception
            If InitValue(1) = 0 Then
                DInItemStr = MonitoringControl.Input_C(0).Substring(3)
            ElseIf InitValue(1) = 2 Then
                DInItemStr = MonitoringControl.Input_TW(0).Substring(3)
            Else
                DInItemStr = MonitoringControl.Input_E(0).Substring(3)
            End If
        End Try

    End Function

    ''' <summary>
    ''' Formats Sec times multiple as text and leaves out zero parts below a day: 45 gives "45s",
    ''' 125 gives "2min 5s", 3605 gives "1h 5s" and 3725 gives "1h 2min 5s". From a day up all four
    ''' parts show: 90061 gives "1d 1h 1min 1s" and 86400 gives "1d 0h 0min 0s". Fractions stay in
    ''' the seconds part, so Sec 455 with multiple 0.1 gives "45.5s".
    ''' </summary>
    Public Function DisTime(ByVal Sec As UInt32, Optional ByVal multiple As Decimal = 1) As String
        Dim tmp As Decimal = multiple * Sec
        If tmp < 60 Then Return tmp & "s"
        If tmp < 3600 Then
            If tmp Mod 60 = 0 Then
                Return CLng(Int(tmp)) \ 60 & "min "
            Else
                Return CLng(Int(tmp)) \ 60 & "min " & tmp Mod 60 & "s"
            End If
        End If
        If tmp < 86400 Then
            If CLng(Int(tmp Mod 3600)) \ 60 = 0 Then
                If tmp Mod 3600 Mod 60 = 0 Then
                    Return CLng(Int(tmp)) \ 3600 & "h "
                Else
                    Return CLng(Int(tmp)) \ 3600 & "h " & tmp Mod 3600 Mod 60 & "s"
                End If
            Else
                If tmp Mod 3600 Mod 60 = 0 Then
                    Return CLng(Int(tmp)) \ 3600 & "h " & CLng(Int(tmp Mod 3600)) \ 60 & "min "
                Else
                    Return CLng(Int(tmp)) \ 3600 & "h " & CLng(Int(tmp Mod 3600)) \ 60 & "min " & tmp Mod 3600 Mod 60 & "s"
                End If
            End If
        End If
        Return CLng(Int(tmp)) \ 86400 & "d " & CLng(Int(tmp Mod 86400)) \ 3600 & "h " & CLng(Int(tmp Mod 86400 Mod 3600)) \ 60 & "min " & tmp Mod 86400 Mod 3600 Mod 60 & "s"
    End Function

    ''' <summary>
    ''' Applies the language to the form and then to each of its MDI children; any error goes back
    ''' to the caller.
    ''' </summary>
    Public Sub changeLanguage(ByVal languageName As String, frm As Form)
        Try
            LanguageHelper.SetLanguage(languageName, frm)
            For Each child As Form In frm.MdiChildren
                LanguageHelper.SetLanguage(languageName, child)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads InitValue slots 0 to 6 from My.Settings, with defaults for an empty model name,
    ''' language ("0"), link ("USB") and slot 6 ("0"), and copies slots 3 to 5 into OperatePW.
    ''' OpenCom takes its link name from slot 2 as set here.
    ''' </summary>
    Public Sub ReadInitValue()
        InitValue(0) = My.Settings.ModName
        InitValue(1) = My.Settings.Languange
        InitValue(2) = My.Settings.COM
        InitValue(3) = My.Settings.Technician1
        InitValue(4) = My.Settings.Technician2
        InitValue(5) = My.Settings.Engineer
        InitValue(6) = My.Settings.Update
        InitValue(0) = IIf(InitValue(0) = "", "HPM6", InitValue(0))
        InitValue(1) = IIf(InitValue(1) = "", "0", InitValue(1))
        InitValue(2) = IIf(InitValue(2) = "", "USB", InitValue(2))
        InitValue(6) = IIf(InitValue(6) = "", "0", InitValue(6))
        OperatePW(0, 0) = InitValue(3)
        OperatePW(0, 1) = InitValue(4)
        OperatePW(1, 0) = InitValue(5)
    End Sub

    ''' <summary>
    ''' The reverse of ReadInitValue: OperatePW goes back into slots 3 to 5, an empty slot 6 becomes
    ''' 0, and all slots plus the encryption switch are saved to My.Settings.
    ''' </summary>
    Public Sub SaveConfig()
        InitValue(3) = OperatePW(0, 0)
        InitValue(4) = OperatePW(0, 1)
        InitValue(5) = OperatePW(1, 0)
        If InitValue(6) = "" Then
            InitValue(6) = 0
        End If
        My.Settings.ModName = InitValue(0)
        My.Settings.Languange = InitValue(1)
        My.Settings.COM = InitValue(2)
        My.Settings.Technician1 = InitValue(3)
        My.Settings.Technician2 = InitValue(4)
        My.Settings.Engineer = InitValue(5)
        My.Settings.Update = InitValue(6)
        My.Settings.Encrypted = NorleNix.Common.isEncrypted
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Builds the 22-position menu text for one line of DataGridstr, padding with spaces past its
    ''' end. A character coded 247 or more takes two positions, and at position 22 it is replaced by
    ''' a space. New characters of that kind are added to OtherStrWord, or to LabelStrWord when
    ''' LabelStr is set, with a 4-digit hex code, and counted in Wi. MenuString gets one hex code
    ''' per character: either a place number from 64000 up, or the plain character code, such as 41
    ''' for "A".
    ''' </summary>
    Public Sub WriteZiKu(DataGridstr As String, Optional LabelStr As Boolean = False)
        Dim I As Integer = 1
        Dim k As Integer = 1
        Dim TmpStr As String
        While k <= 22
            If Len(DataGridstr) < I Then
                TmpStr = " "
            Else
                TmpStr = Mid(DataGridstr, I, 1)
                I = I + 1
            End If
            If Asc(TmpStr) < 0 Or AscW(TmpStr) >= 128 Then
                If Asc(TmpStr) = 128 Or AscW(TmpStr) < 247 Then
                Else
                    If k = 22 Then TmpStr = " "
                    k = k + 1
                    If InStr(StrWord, TmpStr) = 0 And InStr(OtherStrWord, TmpStr) = 0 Then
                        If LabelStr = False Then
                            OtherStrWord = OtherStrWord & TmpStr
                            ' Adding 65536 before Hex forces five digits, and Mid drops the
                            ' leading 1, so code 4E2Dh gives "4E2D" and 00F8h gives "00F8".
                            OtherStrWordUcode = OtherStrWordUcode & Mid(Hex(AscW(TmpStr) + 65536), 2, 4)  '构建全局
                            ByteNum = ByteNum & TmpStr '构建局部
                            ZK_Num_OHZ = ZK_Num_OHZ + 1
                            Wi = Wi + 1
                        Else
                            If InStr(LabelStrWord, TmpStr) = 0 Then
                                LabelStrWord = LabelStrWord & TmpStr
                                LabelStrWordUcode = LabelStrWordUcode & Mid(Hex(AscW(TmpStr) + 65536), 2, 4)  '构建全局
                                ByteNum = ByteNum & TmpStr '构建局部
                                ZK_Num_Label = ZK_Num_Label + 1
                                Wi = Wi + 1
                            End If
                        End If
                    End If
                    WriteChinese = True
                End If
            End If
            If LabelStr = False Then  '构建菜单左方指引标示

                If InStr(StrWord, TmpStr) > 0 Then
                    ' InStr counts from 1, so the first StrWord character maps to 64000, which is
                    ' FA00 in hex. Characters in OtherStrWord follow on after StrWord: with
                    ' StrWord 300 characters long, the second OtherStrWord character maps to
                    ' 64301.
                    MenuString = MenuString & Hex(InStr(StrWord, TmpStr) + 64000 - 1)
                Else
                    If InStr(OtherStrWord, TmpStr) > 0 Then
                        MenuString = MenuString & Hex(InStr(OtherStrWord, TmpStr) + 64000 + Len(StrWord) - 1)
                    Else
                        MenuString = MenuString & Hex(Asc(TmpStr))
                    End If
                End If
            End If
            k = k + 1
        End While
    End Sub

    ''' <summary>
    ''' Cuts sender.Text until its bytes in Encoding.Default number no more than MaxByte; sender is
    ''' late bound, so any control with Text and SelectionStart will do. Lengths are tried from
    ''' MaxByte / 2 characters upward. The cut is taken at the first length that reaches exactly
    ''' MaxByte bytes, or one character short of the first length that goes over, which happens when
    ''' a multi-byte character straddles the limit.
    ''' </summary>
    Public Sub ChkTxtMaxByte(ByVal sender As Object, Optional ByVal MaxByte As Integer = 20)
        Dim nWordIndex As Integer
        Dim nByteVal As Integer
        With Encoding.Default.GetBytes(sender.Text)
            If .Length > MaxByte Then   '如果文本的字节大于MaxByte 就开始截字符串
                '以下for语句的含义是从长度为MaxByte的一半开始以字为单位加长以查看，
                '这样能把循环次数减到最少
                For nWordIndex = Int(MaxByte / 2) To MaxByte
                    '判断截取的字符串与MaxByte是否相等
                    nByteVal = Encoding.Default.GetBytes(Left(sender.Text, nWordIndex)).Length
                    If nByteVal = MaxByte Then
                        '刚好是MaxByte的时候,退出并设置文本为所得到的字符串
                        sender.Text = Left(sender.Text, nWordIndex)
                        ' Leaving here skips moving the caret to the end of the text.
                        Exit Sub
                    ElseIf nByteVal > MaxByte Then
                        '大于MaxByte的时候，说明当前所取的字为多字节字符，所以可以肯定前一个nWordIndex是符合题意的字符串
                        '退出并设置文本
                        sender.Text = Left(sender.Text, nWordIndex - 1)
                        Exit Sub
                    End If
                Next
            End If
        End With
        '最后将插入点位置设定在文本最后
        sender.SelectionStart = sender.Text.Length
    End Sub

    ''' <summary>
    ''' Adds the mains settings branch, with five children, at the top of the first tree node,
    ''' unless the first child already has one of its three titles. The key is always the simplified
    ''' Chinese title, whatever the language, so Mains_display_off can remove the branch by that one
    ''' key.
    ''' </summary>
    Public Sub Mains_display_on()
        If frmMain.TreeView1.Nodes(0).Nodes(0).Text = "市电设置" Or frmMain.TreeView1.Nodes(0).Nodes(0).Text = "市電設置" Or frmMain.TreeView1.Nodes(0).Nodes(0).Text = "Mains" Then
        Else
            If InitValue(1) = 0 Then
                frmMain.TreeView1.Nodes(0).Nodes.Insert(0, "市电设置", "市电设置")
                frmMain.TreeView1.Nodes(0).Nodes(0).Nodes.Insert(0, "市电选项", "市电选项")
                frmMain.TreeView1.Nodes(0).Nodes(0).Nodes.Insert(1, "市电电压", "市电电压")
                frmMain.TreeView1.Nodes(0).Nodes(0).Nodes.Insert(2, "市电频率", "市电频率")
                frmMain.TreeView1.Nodes(0).Nodes(0).Nodes.Insert(3, "电流/功率", "电流/功率")
                frmMain.TreeView1.Nodes(0).Nodes(0).Nodes.Insert(4, "市电解列", "市电解列")
            ElseIf InitValue(1) = 2 Then
                frmMain.TreeView1.Nodes(0).Nodes.Insert(0, "市电设置", "市電設置")
                frmMain.TreeView1.Nodes(0).Nodes(0).Nodes.Insert(0, "市电选项", "市電選項")
                frmMain.TreeView1.Nodes(0).Nodes(0).Nodes.Insert(1, "市电电压", "市電電壓")
                frmMain.TreeView1.Nodes(0).Nodes(0).Nodes.Insert(2, "市电频率", "市電頻率")
                frmMain.TreeView1.Nodes(0).Nodes(0).Nodes.Insert(3, "电流/功率", "電流/功率")
                frmMain.TreeView1.Nodes(0).Nodes(0).Nodes.Insert(4, "市电解列", "市電解列")
            Else
                frmMain.TreeView1.Nodes(0).Nodes.Insert(0, "市电设置", "Mains")
                frmMain.TreeView1.Nodes(0).Nodes(0).Nodes.Insert(0, "市电选项", "Mains Options")
                frmMain.TreeView1.Nodes(0).Nodes(0).Nodes.Insert(1, "市电电压", "Mains Voltage")
                frmMain.TreeView1.Nodes(0).Nodes(0).Nodes.Insert(2, "市电频率", "Mains Frequency")
                frmMain.TreeView1.Nodes(0).Nodes(0).Nodes.Insert(3, "电流/功率", "Current/Power")
                frmMain.TreeView1.Nodes(0).Nodes(0).Nodes.Insert(4, "市电解列", "Mains Decoupling")
            End If
        End If
    End Sub

    Public Sub Mains_display_off()
        If frmMain.TreeView1.Nodes(0).Nodes(0).Text = "市电设置" Or frmMain.TreeView1.Nodes(0).Nodes(0).Text = "市電設置" Or frmMain.TreeView1.Nodes(0).Nodes(0).Text = "Mains" Then
            frmMain.TreeView1.Nodes(0).Nodes("市电设置").Remove()
        End If
    End Sub

    ''' <summary>
    ''' Works only for the 9510 and 9530 models. The mains branch is shown when any of seven
    ''' IndataConfig words, 15 apart starting at 504 (the slot of the 2500 block), equals 43;
    ''' otherwise it is removed.
    ''' </summary>
    Public Sub Mains_display_on1()
        If InitValue(0) = "HGM9510" Or InitValue(0) = "HGM9530" Then
            If IndataConfig(504) = 43 Or IndataConfig(519) = 43 Or IndataConfig(534) = 43 _
                Or IndataConfig(549) = 43 Or IndataConfig(564) = 43 Or IndataConfig(579) = 43 _
                Or IndataConfig(594) = 43 Then
                Call Mains_display_on()
            Else
                Call Mains_display_off()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Creates the configuration object for the model named in InitValue(0). An unknown name shows
    ''' a message and leaves ConfigControl as it was. The PLC alarm texts are set up in every case.
    ''' </summary>
    Public Sub SetCurrentControl()
        Select Case InitValue(0)
            Case "HGM9210", "HGM9220", "HGM9310", "HGM9320", "HGM9410", "HGM9420"
                ConfigControl = New HGM94XX(InitValue(0))
            Case "HGM9510", "HGM9520"
                ConfigControl = New HGM95XX(InitValue(0))
            Case "HGM9610", "HGM9620"
                ConfigControl = New HGM96XX(InitValue(0))
            Case "HGM9560"
                ConfigControl = New HGM9560(InitValue(0))
            Case "HGM9580"
                ConfigControl = New HGM9580(InitValue(0))
            Case "HGM9310MPU(CAN)", "HGM9320MPU(CAN)"
                ConfigControl = New HGM93XXMPU(InitValue(0))
            Case "HGM9120"
                ConfigControl = New HGM91XX(InitValue(0))
            Case "HGM9530", "HGM9540"
                ConfigControl = New HGM9530_40(InitValue(0))
            Case Else
                MsgBox("InitValue(0) Error")
        End Select
        Call PLC_Define.InitPLCAlarmStr()
    End Sub

    ''' <summary>
    ''' Chooses the monitoring object. When RealTimeData(170) is below 9000, the choice goes by
    ''' InitValue(0), and an unknown name leaves the object unchanged. Otherwise the name comes from
    ''' the code: 9311 and 9321 map to the MPU(CAN) names, and any other code to "HGM" plus the
    ''' number, so 9520 gives HGM95XX. An unknown code falls back to HGM94XX.
    ''' </summary>
    Public Sub SetMonitoringControl()
        Dim strInit As String
        If RealTimeData(170) < 9000 Then
            Select Case InitValue(0)
                Case "HGM9210", "HGM9220", "HGM9310", "HGM9320", "HGM9410", "HGM9420"
                    MonitoringControl = New HGM94XX(InitValue(0))
                Case "HGM9510", "HGM9520"
                    MonitoringControl = New HGM95XX(InitValue(0))
                Case "HGM9610", "HGM9620"
                    MonitoringControl = New HGM96XX(InitValue(0))
                Case "HGM9560"
                    MonitoringControl = New HGM9560(InitValue(0))
                Case "HGM9580"
                    MonitoringControl = New HGM9580(InitValue(0))
                Case "HGM9310MPU(CAN)", "HGM9320MPU(CAN)"
                    MonitoringControl = New HGM93XXMPU(InitValue(0))
                Case "HGM9120"
                    MonitoringControl = New HGM91XX(InitValue(0))
                Case "HGM9530", "HGM9540"
                    MonitoringControl = New HGM9530_40(InitValue(0))
                Case Else
            End Select
        Else
            If RealTimeData(170) = 9311 Then
                strInit = "HGM9310MPU(CAN)"
            ElseIf RealTimeData(170) = 9321 Then
                strInit = "HGM9320MPU(CAN)"
            Else
                strInit = "HGM" & CStr(RealTimeData(170))
            End If
            Select Case strInit
                Case "HGM9210", "HGM9220", "HGM9310", "HGM9320", "HGM9410", "HGM9420"
                    MonitoringControl = New HGM94XX(strInit)
                Case "HGM9510", "HGM9520"
                    MonitoringControl = New HGM95XX(strInit)
                Case "HGM9610", "HGM9620"
                    MonitoringControl = New HGM96XX(strInit)
                Case "HGM9560"
                    MonitoringControl = New HGM9560(strInit)
                Case "HGM9580"
                    MonitoringControl = New HGM9580(strInit)
                Case "HGM9310MPU(CAN)", "HGM9320MPU(CAN)"
                    MonitoringControl = New HGM93XXMPU(strInit)
                Case "HGM9120"
                    MonitoringControl = New HGM91XX(strInit)
                Case "HGM9530", "HGM9540"
                    MonitoringControl = New HGM9530_40(strInit)
                Case Else
                    MonitoringControl = New HGM94XX(strInit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Widens the drop-down to fit the widest item, adding the scroll bar width when there are more
    ''' items than MaxDropDownItems; it never makes the list narrower. An item that isn't a String
    ''' fails the cast and ends the loop, keeping the widest width found so far.
    ''' </summary>
    Public Sub SetCombobox_DroplistWidth(ByVal Com As Windows.Forms.ComboBox)
        Dim MaxWidth As Int16 = Com.DropDownWidth
        Dim TextWidth As Int16 = 0
        Dim nowFont As Drawing.Font = Com.Font
        Dim cg As Drawing.Graphics = Com.CreateGraphics

        Dim scrollbar As Integer = IIf(Com.Items.Count > Com.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)

        Try
            For Each strItem As String In Com.Items
                If Not strItem Is Nothing Then
                    Dim v1 As Drawing.SizeF = cg.MeasureString(strItem.ToString.Trim, nowFont)
                    TextWidth = v1.Width + scrollbar
                    If MaxWidth < TextWidth Then
                        MaxWidth = TextWidth
                    End If
                End If
            Next

            Com.DropDownWidth = MaxWidth
        Catch ex As Exception
            Com.DropDownWidth = MaxWidth
        End Try
    End Sub

    ''' <summary>
    ''' Keeps MonitoringControl matched to the device. A missing object is created first; an
    ''' existing one is rebuilt only when its ConName differs from the name built from
    ''' RealTimeData(170), as in SetMonitoringControl.
    ''' </summary>
    Public Sub Check_MonitoringControl()
        Dim strInit As String
        If MonitoringControl Is Nothing Then
            ' SetMonitoringControl can leave the object unchanged for an unknown name, so a plain
            ' Controller is put in place before it runs.
            MonitoringControl = New Controller()
            Call SetMonitoringControl()
        Else
            If RealTimeData(170) = 9311 Then
                If MonitoringControl.ConName = "HGM9310MPU(CAN)" Then
                Else
                    Call SetMonitoringControl()
                End If
            ElseIf RealTimeData(170) = 9321 Then
                If MonitoringControl.ConName = "HGM9320MPU(CAN)" Then
                Else
                    Call SetMonitoringControl()
                End If
            Else
                strInit = "HGM" & CStr(RealTimeData(170))
                If MonitoringControl.ConName = strInit Then
                Else
                    Call SetMonitoringControl()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Waits num milliseconds while pumping messages; a tick is 100 ns, so the wait is num times
    ''' 10000 ticks, and 50 waits 500000 ticks. The UI stays live, so other event code can run
    ''' during the wait.
    ''' </summary>
    Public Sub DelayTime(num As Long)
        Dim d1 As Date
        Dim d2 As Date
        Dim t As Long = num * 10000
        d1 = Date.Now
        Do
            My.Application.DoEvents()
            d2 = Date.Now
        Loop Until d2.Ticks - d1.Ticks >= t
    End Sub

    ''' <summary>
    ''' Reads the 20-word module block with function 4 over USB. Words 0 to 9 give a 20-character
    ''' name and words 10 to 14 a 10-character text, low byte first in each word. Words 16 and 17
    ''' give a version, low byte then high byte, so 0201h and 0403h make 1.2.3.4. CurrentPCisLow is
    ''' set when that version is newer than this program's.
    ''' </summary>
    Public Function ReadMoudleInfoUSB() As Boolean
        Dim OSVerchar As Version
        If Not ReadWriteDataUSB(ModAddr, 4, 0, 20) Then
            Return False
        End If
        ' The exchange can succeed even when the request was refused; ErrorFunNumFlag tells the
        ' two cases apart.
        If ErrorFunNumFlag Then
            Return False
        End If

        Dim i As Integer
        Dim ReadMainName As String = ""
        For i = 0 To 9
            ReadMainName = ReadMainName + Chr(InData(i) And 255)
            ReadMainName = ReadMainName + Chr((InData(i) >> 8))
        Next
        Dim ReadCAN_BaudRate As UInt16 = InData(15)
        ReadMainName = Trim(ReadMainName)
        NorleNix.Common.CurrentDiffName = ReadMainName
        Dim CurrentDiffName1 As String = Trim(ReadMainName)
        CurrentMonitorModuleName = ReadMainName

        ReadMainName = ""
        For i = 10 To 14
            ReadMainName = ReadMainName + Chr(InData(i) And 255)
            ReadMainName = ReadMainName + Chr((InData(i) >> 8))
        Next

        CurrentMonitorModuleVer = Trim(ReadMainName)
        NorleNix.Common.ReadVersion = New Version(InData(16) And 255, InData(16) >> 8, InData(17) And 255, InData(17) >> 8)
        NorleNix.Common.ModuleVersion = InData(19)
        OSVerchar = New Version(Application.ProductVersion)
        If OSVerchar.CompareTo(NorleNix.Common.ReadVersion) < 0 Then
            NorleNix.Common.CurrentPCisLow = True
        Else
            NorleNix.Common.CurrentPCisLow = False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Decodes the reply the same way as ReadMoudleInfoUSB, but reads it over the serial port.
    ''' </summary>
    Public Function ReadMoudleInfoCOM() As Boolean
        Dim OSVerchar As Version
        If Not ReadWriteDataCOM(ModAddr, 4, 0, 20) Then
            Return False
        End If
        If ErrorFunNumFlag Then
            Return False
        End If

        Dim i As Integer
        Dim ReadMainName As String = ""
        For i = 0 To 9
            ReadMainName = ReadMainName + Chr(InData(i) And 255)
            ReadMainName = ReadMainName + Chr((InData(i) >> 8))
        Next
        Dim ReadCAN_BaudRate As UInt16 = InData(15)
        ReadMainName = Trim(ReadMainName)
        NorleNix.Common.CurrentDiffName = ReadMainName
        Dim CurrentDiffName1 As String = Trim(ReadMainName)
        CurrentMonitorModuleName = ReadMainName

        ReadMainName = ""
        For i = 10 To 14
            ReadMainName = ReadMainName + Chr(InData(i) And 255)
            ReadMainName = ReadMainName + Chr((InData(i) >> 8))
        Next

        CurrentMonitorModuleVer = Trim(ReadMainName)
        NorleNix.Common.ReadVersion = New Version(InData(16) And 255, InData(16) >> 8, InData(17) And 255, InData(17) >> 8)
        NorleNix.Common.ModuleVersion = InData(19)
        OSVerchar = New Version(Application.ProductVersion)
        If OSVerchar.CompareTo(NorleNix.Common.ReadVersion) < 0 Then
            NorleNix.Common.CurrentPCisLow = True
        Else
            NorleNix.Common.CurrentPCisLow = False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Sends the two bytes 254 and QXLX over the cloud client, then waits up to 5 s (50000000 ticks
    ''' of 100 ns) for a reply that starts with 254. It returns True only when that reply's second
    ''' byte is 1; a timeout or any other value gives False.
    ''' </summary>
    Public Function PDQX(ByVal QXLX As Byte) As Boolean
        Dim SendData(1) As Byte
        Dim Success As Boolean = False
        SendData(0) = 254
        SendData(1) = QXLX
        NorleNix.Common.TCPCloudClient.WriteAsyncData(SendData)
        Dim StartTicks As Long = Now.Ticks
        If NorleNix.Common.TCPCloudClient IsNot Nothing And NorleNix.Common.TCPCloudClient.ReadData IsNot Nothing Then
            Do
                If NorleNix.Common.TCPCloudClient.ReadSuccess And NorleNix.Common.TCPCloudClient.ReadData(0) = 254 Then
                    Success = True
                    Exit Do
                End If
                If Now.Ticks - StartTicks > 50000000 Then
                    Exit Do
                End If
                Application.DoEvents()
            Loop
        End If
        If Not Success Then
            Return False
        ElseIf NorleNix.Common.TCPCloudClient.ReadData(1) = 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Registers a URL protocol for this program under HKEY_CLASSES_ROOT. The key gets an empty
    ''' "URL Protocol" value, DefaultIcon gets the exe path, and shell\open\command gets the quoted
    ''' exe path followed by "%1", so the invoked URL arrives as the first argument. Existing values
    ''' that differ are corrected, and if any key is missing the whole tree is written. CloudSet is
    ''' saved only when no exception occurs.
    ''' </summary>
    Public Sub QueryRegistry(Optional ByVal TipError As Boolean = True)
        Dim ExePath As String
        Dim Key As RegistryKey
        Dim NeedCreate As Boolean
        Try
            ExePath = Process.GetCurrentProcess().MainModule.FileName
            Key = Registry.ClassesRoot.OpenSubKey("CloudStartiGMP6", True)
            NeedCreate = Key Is Nothing
            If Not NeedCreate Then
                Key = Registry.ClassesRoot.OpenSubKey("CloudStartiGMP6\DefaultIcon", True)
                If Key Is Nothing Then
                    NeedCreate = True
                ElseIf Key.GetValue("") <> ExePath Then
                    Key.SetValue("", ExePath)
                End If
            End If
            If Not NeedCreate Then
                Key = Registry.ClassesRoot.OpenSubKey("CloudStartiGMP6\shell\open\command", True)
                If Key Is Nothing Then
                    NeedCreate = True
                ElseIf Key.GetValue("") <> """" & ExePath & """ ""%1""" Then
                    Key.SetValue("", """" & ExePath & """ ""%1""")
                End If
            End If
            If NeedCreate Then
                Registry.ClassesRoot.CreateSubKey("CloudStartiGMP6\DefaultIcon")
                Registry.ClassesRoot.CreateSubKey("CloudStartiGMP6\shell\open\command")
                Registry.ClassesRoot.OpenSubKey("CloudStartiGMP6", True).SetValue("", "CloudStartiGMP6 Protocol")
                Registry.ClassesRoot.OpenSubKey("CloudStartiGMP6", True).SetValue("URL Protocol", "")
                Registry.ClassesRoot.OpenSubKey("CloudStartiGMP6\DefaultIcon", True).SetValue("", ExePath)
                Registry.ClassesRoot.OpenSubKey("CloudStartiGMP6\shell", True).SetValue("", "")
                Registry.ClassesRoot.OpenSubKey("CloudStartiGMP6\shell\open", True).SetValue("", "")
                Registry.ClassesRoot.OpenSubKey("CloudStartiGMP6\shell\open\command", True).SetValue("", """" & ExePath & """ ""%1""")
            End If
            My.Settings.CloudSet = True
            My.Settings.Save()
        Catch ex As SecurityException
            ' Writing under HKEY_CLASSES_ROOT needs elevated rights; with TipError off, these
            ' failures pass silently.
            If TipError Then MsgBox(Info(ParaSet.info_Text.没有权限_请以管理员身份运行), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        Catch ex As HostProtectionException
            If TipError Then MsgBox(Info(ParaSet.info_Text.没有权限_请以管理员身份运行), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        Catch ex As Exception
            If TipError Then MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The Modbus TCP form of ReadWriteData, on the main client. NorleNix.ModbusTCP builds the
    ''' request from start, count and function, with up to 120 words per frame for function 3 and a
    ''' 500 ms wait per try. ReFunNum allows five tries over the whole call, 10 ms apart. Words go
    ''' into InData at the CalcPYAdr offset plus j, as over serial, and a failure also clears
    ''' MainConn.
    ''' </summary>
    Public Function ReadWriteDataTCP(ByVal Addr As Byte, FunNum As Byte, StartAddr As UInt16, DataLeng As UInt16, Optional ByteNum As UInt16 = 0) As Boolean
        Dim InByte() As Byte = New Byte(7) {}
        Dim TxBuf() As Byte
        Dim ReadByteNum As UInt16
        Dim ReadNum As UInt16
        Dim PY As UInt16
        Dim I As UInt16
        Dim PerTimesDatalen As UInt16
        Dim j As UInt16 = 0
        Dim ReFlag As Boolean
        Dim ReFunNum As Byte = 5
        Dim SendByteNum As UInt16 = 3

        ReadByteNum = 0
        PY = 0
        On Error GoTo l1
        NorleNix.Common.Com_Hold = True

        While True
            PerTimesDatalen = 120  '每个帧传送数据波特数
            If DataLeng > PerTimesDatalen And FunNum = 3 Then
                ReadNum = PerTimesDatalen
            Else
                ReadNum = DataLeng
            End If

            While True
                ReFlag = False
                ' A client that exists but has lost its connection fails the call at once; a
                ' missing client fails at the send step.
                If NorleNix.Common.TCPClient IsNot Nothing AndAlso Not NorleNix.Common.TCPClient.Connected Then GoTo l1
                If ByteNum = 0 Then
                    If FunNum = 3 Or FunNum = 4 Then
                        ' ByteNum still follows the serial layout, but here only ReadByteNum, the
                        ' data length, is used: 120 words give 240 bytes.
                        ByteNum = ReadNum * 2 + 5
                        ReadByteNum = ByteNum - 5
                        SendByteNum = 3
                    ElseIf FunNum = 5 Then
                        ByteNum = 8
                        ReadByteNum = ByteNum - 6
                        SendByteNum = 4
                    ElseIf FunNum = 6 Then
                        ByteNum = 8
                        ReadByteNum = ByteNum - 6
                        SendByteNum = 3
                    End If
                Else
                    If FunNum = 12 Then
                        ReadByteNum = ByteNum - 4
                        SendByteNum = 2
                    Else
                        ReadByteNum = ByteNum - 5
                        SendByteNum = 3
                    End If
                End If
                If ByteNum = 0 Then Return ReFlag
                TxBuf = InByte
                ReDim InByte(ByteNum - 1)
                NorleNix.Common.Tmr_Rxd_Flag = False
                Tmr_Rxd.Interval = 500
                Tmr_Rxd.Enabled = True
                If NorleNix.Common.TCPClient IsNot Nothing Then
                    NorleNix.Common.TCPClient.WriteAsyncData(StartAddr + j, ReadNum, FunNum, Nothing)
                    While Not NorleNix.Common.Tmr_Rxd_Flag
                        If NorleNix.Common.TCPClient IsNot Nothing Then
                            If NorleNix.Common.TCPClient.ReadSuccess Then
                                InByte = NorleNix.Common.TCPClient.ReadData
                                Exit While
                            End If
                        End If
                        Application.DoEvents()
                    End While
                    ' A timeout, or a reply that didn't read as a success, goes back to the outer
                    ' loop, which resends the same frame.
                    If NorleNix.Common.Tmr_Rxd_Flag Or Not NorleNix.Common.TCPClient.ReadSuccess Then
                        ReFunNum = ReFunNum - 1
                        If ReFunNum > 0 Then
                            Thread.Sleep(10)
                            Continue While
                        End If
                        GoTo l1
                    End If
                Else
                    GoTo l1
                End If
                Tmr_Rxd.Enabled = False

                ' The client hands on the data alone, of a reply to the function sent (an exception
                ' reply never reads as a success), so there is no function byte to check here.
                If FunNum = 4 Then ErrorFunNumFlag = False

                PY = 0
                ' As in ReadWriteData: the blocks of ReadModConfig at the slots CalcPYAdr gives.
                ReDim Preserve InData(3268)
                CalcPYAdr(StartAddr, PY)
                For I = 0 To ReadByteNum - 1 Step 2
                    ' For the block at 2000 (offset 277), the first word of the second frame lands
                    ' at InData(397), which is 277 plus j = 120.
                    InData(PY + I \ 2 + j) = InByte(I)
                    InData(PY + I \ 2 + j) = (InData(PY + I \ 2 + j) << 8) + InByte(I + 1)
                Next
                ReFlag = True
                Exit While
            End While
            ' With function 3, a DataLeng of 227 goes as 120 words and then 107.
            If DataLeng > PerTimesDatalen And (FunNum <> 1 And FunNum <> 5 And FunNum <> 6) Then
                j = j + PerTimesDatalen
                DataLeng = DataLeng - PerTimesDatalen
                ByteNum = 0
            Else
                Exit While
            End If
        End While
l1:
        If ReFlag = False Then  ''没通信上
            NorleNix.Common.ComData_Err = True
            ' MainConn is cleared only on failure; nothing in this method sets it back.
            NorleNix.Common.MainConn = False
        Else
            NorleNix.Common.ComData_Err = False
        End If
        NorleNix.Common.Com_Hold = False
        Return ReFlag
    End Function

    ''' <summary>
    ''' Works like ReadWriteDataTCP, but on the display client TCPClientShow. Only a timeout counts
    ''' against the five tries, and there is no pause between them. For function 4 the second
    ''' received byte is tested, as in ReadWriteData. A failure leaves MainConn alone.
    ''' </summary>
    Public Function ReadWriteDataTCPShow(ByVal Addr As Byte, FunNum As Byte, StartAddr As UInt16, DataLeng As UInt16, Optional ByteNum As UInt16 = 0) As Boolean
        Dim InByte() As Byte = New Byte(7) {}
        Dim TxBuf() As Byte
        Dim ReadByteNum As UInt16
        Dim ReadNum As UInt16
        Dim PY As UInt16
        Dim I As UInt16
        Dim PerTimesDatalen As UInt16
        Dim j As UInt16 = 0
        Dim ReFlag As Boolean
        Dim ReFunNum As Byte = 5
        Dim SendByteNum As UInt16 = 3

        ReadByteNum = 0
        PY = 0
        On Error GoTo l1
        NorleNix.Common.Com_Hold = True

        While True
            PerTimesDatalen = 120  '每个帧传送数据波特数
            If DataLeng > PerTimesDatalen And FunNum = 3 Then
                ReadNum = PerTimesDatalen
            Else
                ReadNum = DataLeng
            End If

            While True
                ReFlag = False
                If NorleNix.Common.TCPClientShow IsNot Nothing AndAlso Not NorleNix.Common.TCPClientShow.Connected Then GoTo l1
                If ByteNum = 0 Then
                    If FunNum = 3 Or FunNum = 4 Then
                        ByteNum = ReadNum * 2 + 5
                        ReadByteNum = ByteNum - 5
                        SendByteNum = 3
                    ElseIf FunNum = 5 Then
                        ByteNum = 8
                        ReadByteNum = ByteNum - 6
                        SendByteNum = 4
                    ElseIf FunNum = 6 Then
                        ByteNum = 8
                        ReadByteNum = ByteNum - 6
                        SendByteNum = 3
                    End If
                Else
                    If FunNum = 12 Then
                        ReadByteNum = ByteNum - 4
                        SendByteNum = 2
                    Else
                        ReadByteNum = ByteNum - 5
                        SendByteNum = 3
                    End If
                End If
                If ByteNum = 0 Then Return ReFlag
                TxBuf = InByte
                ReDim InByte(ByteNum - 1)
                NorleNix.Common.Tmr_Rxd_Flag = False
                Tmr_Rxd.Interval = 500
                Tmr_Rxd.Enabled = True
                If NorleNix.Common.TCPClientShow IsNot Nothing Then
                    NorleNix.Common.TCPClientShow.WriteAsyncData(StartAddr + j, ReadNum, FunNum, Nothing)
                    While Not NorleNix.Common.Tmr_Rxd_Flag
                        If NorleNix.Common.TCPClientShow IsNot Nothing Then
                            If NorleNix.Common.TCPClientShow.ReadSuccess Then
                                InByte = NorleNix.Common.TCPClientShow.ReadData
                                Exit While
                            End If
                        End If
                        Application.DoEvents()
                    End While
                    If NorleNix.Common.Tmr_Rxd_Flag Then
                        ReFunNum = ReFunNum - 1
                        If ReFunNum > 0 Then
                            Continue While
                        End If
                        GoTo l1
                    End If
                Else
                    GoTo l1
                End If
                Tmr_Rxd.Enabled = False

                If FunNum = 4 Then
                    ErrorFunNumFlag = False
                    ' A 132 or a 0 in the second received byte sets ErrorFunNumFlag and still
                    ' returns True; a 0 is first retried while OtherContr is set.
                    If InByte(1) = 132 Then
                        ErrorFunNumFlag = True
                        NorleNix.Common.Com_Hold = False
                        Return True
                    ElseIf InByte(1) = 0 Then
                        If OtherContr Then
                            ReFunNum = ReFunNum - 1
                            If ReFunNum > 0 Then
                                Continue While
                            End If
                            ErrorFunNumFlag = True
                            NorleNix.Common.Com_Hold = False
                            Return True
                        Else
                            ErrorFunNumFlag = True
                            NorleNix.Common.Com_Hold = False
                            Return True
                        End If
                    End If
                End If

                PY = 0
                ReDim Preserve InData(3268)
                CalcPYAdr(StartAddr, PY)
                For I = 0 To ReadByteNum - 1 Step 2
                    InData(PY + I \ 2 + j) = InByte(I)
                    InData(PY + I \ 2 + j) = (InData(PY + I \ 2 + j) << 8) + InByte(I + 1)
                Next
                ReFlag = True
                Exit While
            End While
            If DataLeng > PerTimesDatalen And (FunNum <> 1 And FunNum <> 5 And FunNum <> 6) Then
                j = j + PerTimesDatalen
                DataLeng = DataLeng - PerTimesDatalen
                ByteNum = 0
            Else
                Exit While
            End If
        End While
l1:
        If ReFlag = False Then  ''没通信上
            NorleNix.Common.ComData_Err = True
        Else
            NorleNix.Common.ComData_Err = False
        End If
        NorleNix.Common.Com_Hold = False
        Return ReFlag
    End Function

    ''' <summary>
    ''' Reads and decodes the module block the way ReadMoudleInfoUSB does, over the main client when
    ''' b is True and over the display client otherwise.
    ''' </summary>
    Public Function ReadMoudleInfo1(b As Boolean) As Boolean

        Dim OSVerchar As Version
        If b Then
            If Not ReadWriteDataTCP(ModAddr, 4, 0, 20) Then
                Return False
            End If
            If ErrorFunNumFlag Then
                Return False
            End If

            Dim i As Integer
            Dim ReadMainName As String = ""
            For i = 0 To 9
                ReadMainName = ReadMainName + Chr(InData(i) And 255)
                ReadMainName = ReadMainName + Chr((InData(i) >> 8))
            Next
            Dim ReadCAN_BaudRate As UInt16 = InData(15)
            ReadMainName = Trim(ReadMainName)
            NorleNix.Common.CurrentDiffName = ReadMainName

            Dim CurrentDiffName1 As String = Trim(ReadMainName)
            CurrentMonitorModuleName = ReadMainName

            ReadMainName = ""
            For i = 10 To 14
                ReadMainName = ReadMainName + Chr(InData(i) And 255)
                ReadMainName = ReadMainName + Chr((InData(i) >> 8))
            Next

            CurrentMonitorModuleVer = Trim(ReadMainName)
            NorleNix.Common.ReadVersion = New Version(InData(16) And 255, InData(16) >> 8, InData(17) And 255, InData(17) >> 8)
            NorleNix.Common.ModuleVersion = InData(19)
            OSVerchar = New Version(Application.ProductVersion)
            If OSVerchar.CompareTo(NorleNix.Common.ReadVersion) < 0 Then
                NorleNix.Common.CurrentPCisLow = True
            Else
                NorleNix.Common.CurrentPCisLow = False
            End If
            Return True
        Else

            InData = New UInt16(19) {}
            If Not ReadWriteDataTCPShow(ModAddr, 4, 0, 16) Then
                Return False
            End If
            If ErrorFunNumFlag Then
                Return False
            End If

            Dim i As Integer
            Dim ReadMainName As String = ""
            For i = 0 To 9
                ReadMainName = ReadMainName + Chr(InData(i) And 255)
                ReadMainName = ReadMainName + Chr((InData(i) >> 8))
            Next
            Dim ReadCAN_BaudRate As UInt16 = InData(15)
            ReadMainName = Trim(ReadMainName)
            NorleNix.Common.CurrentDiffName = ReadMainName

            Dim CurrentDiffName1 As String = Trim(ReadMainName)
            CurrentMonitorModuleName = ReadMainName

            ReadMainName = ""
            For i = 10 To 14
                ReadMainName = ReadMainName + Chr(InData(i) And 255)
                ReadMainName = ReadMainName + Chr((InData(i) >> 8))
            Next

            CurrentMonitorModuleVer = Trim(ReadMainName)
            NorleNix.Common.ReadVersion = New Version(InData(16) And 255, InData(16) >> 8, InData(17) And 255, InData(17) >> 8)
            NorleNix.Common.ModuleVersion = InData(19)
            OSVerchar = New Version(Application.ProductVersion)
            If OSVerchar.CompareTo(NorleNix.Common.ReadVersion) < 0 Then
                NorleNix.Common.CurrentPCisLow = True
            Else
                NorleNix.Common.CurrentPCisLow = False
            End If
            Return True

        End If
    End Function

    Public Enum _QXLX
        读配置 = 0
        写配置 = 1
        控制 = 2
    End Enum

End Module
