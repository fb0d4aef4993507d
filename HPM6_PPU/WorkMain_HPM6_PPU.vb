' Runs the device communication cycle as a step machine, with WorkNum as its only position and one
' step done per call of Main_BigCycle. Main_BigCycle adds one to WorkNum on entry. A case that
' wants case N next therefore stores N - 1, a failure stores 0 so the next call lands on the reset
' step, and a step whose flag is clear exits so the next call falls through to the following case.
' Step 2 polls the version, live, alarm and password registers over the main-board link and then
' picks the pending command from the ComCmd flags. The later steps each carry out one command:
' remote control, configuration read or write, event logs, calibration writes, display text and
' comparison. The register reads written out here go through ReadWriteData, or ReadWriteDataShow
' for display calibration, and results are taken from InData.
Option Explicit On

Imports System.Threading
Imports NorleNix.Common
Friend Module WorkMain_HPM6_PPU
    '程序流程子程序
    Public Event ReadMoreOverEvent_Small()

    ''' <summary>
    ''' Runs exactly one case per call, so a command takes effect only over repeated calls. On
    ''' return WorkNum is one below the case that should run next, or 0 after a failure.
    ''' </summary>
    Public Sub Main_BigCycle()
        ' The increment comes before any test, which is why the dispatch in the polling step
        ' stores target minus one. For example, a pending configuration write stores 5, and the
        ' next call raises it to 6 and runs the write step. A stored 0 becomes 1 and runs the
        ' reset step.
        WorkNum = WorkNum + 1
        ' Urgent commands jump straight to their case without the minus-one offset, because the
        ' increment has already happened. The reset step is exempt, so it runs whenever WorkNum
        ' reaches 1. The tests are in priority order, so a pending calibration write beats a
        ' pending configuration read.
        If WorkNum <> 1 Then
            If NorleNix.Common.ComCmd.WriteJZData > 0 Then
                WorkNum = 9
            ElseIf NorleNix.Common.ComCmd.RConfig Then
                WorkNum = 5
            ElseIf NorleNix.Common.ComCmd.WConfig Then
                WorkNum = 6
            ElseIf NorleNix.Common.ComCmd.ReadUnicode And (NorleNix.Common.ShowConn Or NorleNix.Common.UsbConn = &H2) Then
                WorkNum = 12
            ElseIf NorleNix.Common.ComCmd.RemoteControl <> 0 Then
                WorkNum = 4
            End If
        End If
        ' Case numbers match the jump targets above: 1 reset, 2 polling and dispatch, 3 mode read,
        ' 4 remote control, 5 read configuration, 6 write configuration, 7 and 8 read and clear
        ' the log, 9 calibration write, 10 and 11 extended logs, 12 text read, 13 text write, 14
        ' compare.
        Select Case WorkNum
            ' Reset step: clears the log, text, PLC, MAC, picture, remote and calibration requests
            ' and turns RLCDDisPlay and ReadUnicode on. A pending configuration read is kept.
            Case 1
                NorleNix.Common.ComCmd.RData = 0
                NorleNix.Common.ComCmd.RLCDDisPlay = True
                NorleNix.Common.ComCmd.RModeConfig = False
                NorleNix.Common.ComCmd.WriteJZData = 0
                NorleNix.Common.ComCmd.RemoteControl = 0

                NorleNix.Common.ComCmd.ReadEventLog = False
                NorleNix.Common.ComCmd.ClrEventLog = False
                NorleNix.Common.ComCmd.WriteLangString = False
                NorleNix.Common.ComCmd.ReadSyncConfig = False
                NorleNix.Common.ComCmd.ReadMoreEventLog_Big = False
                NorleNix.Common.ComCmd.ReadMoreEventLog_Small = False
                NorleNix.Common.ComCmd.ClrMoreEventLog = False
                NorleNix.Common.ComCmd.WritePLC = False
                NorleNix.Common.ComCmd.WriteMAC = False
                NorleNix.Common.ComCmd.ReadUnicode = True
                ' -1 matches none of the levels 1, 2 or 9 tested in the calibration and
                ' extended-log steps. On build 11 and later those steps are therefore refused
                ' until a level is set.
                NorleNix.Common.UserQX = -1
                NorleNix.Common.ComCmd.WritePicture = False
                NorleNix.Common.AlarmType = NorleNix.Common._AlarmType.无报警
                NorleNix.Common.ProgressBar.Visible = False
                NorleNix.Common.ProgressBar.Value = 0
                ' A refresh is requested only while no communication error is flagged.
                If NorleNix.Common.Com_Err = False Then NorleNix.Common.Com_Refresh = True

                ' The local request flags are cleared too. Clearing EditPLC lets the polling step
                ' run past the PLC-editor stop again.
                ComCmd_Loc.ReadExpConfig = False
                ComCmd_Loc.EditPLC = False
                ComCmd_Loc.RestoreCharacterDB = False
                ComCmd_Loc.RestoreStandardCharDB = False
                ' Resizes the live buffer to 270 entries (0 to 269), the exact count
                ' ReadMonitorData copies. ReDim without Preserve also zeroes it.
                ReDim RealTimeData(269)

                ' A configuration read survives the reset: the bar is shown at 10 and WorkNum set
                ' to 4, so the next call reaches step 5 either by the jump above or by the
                ' increment.
                If NorleNix.Common.ComCmd.RConfig Then
                    NorleNix.Common.ProgressBar.Visible = True
                    NorleNix.Common.ProgressBar.Value = 10
                    WorkNum = 4
                Else
                    ' Reached only when RConfig is already False. This branch drops the write
                    ' request and both build flags.
                    NorleNix.Common.ComCmd.RConfig = False
                    NorleNix.Common.ComCmd.WConfig = False
                    NorleNix.Common.ComCmd.BuildMain = False
                    NorleNix.Common.ComCmd.BuildShow = False
                End If

            ' Polling step, run when the machine is idle. Any failed read stores 0, so the next
            ' call resets.
            Case 2
                ' The result of the display-side read is not checked, so trouble on that side does
                ' not reset the cycle.
                If NorleNix.Common.ShowConn Or NorleNix.Common.UsbConn = &H2 Or NorleNix.Common.UsbConn = &H4 Then BigConfig_2700.ReadModValue(True)
                ' Main-board polling applies to MainConn or UsbConn 1 and 3, and everything up to
                ' the dispatch sits inside this test. With only the display reachable, the step
                ' goes straight to the dispatch.
                If NorleNix.Common.MainConn Or NorleNix.Common.UsbConn = &H1 Or NorleNix.Common.UsbConn = &H3 Then
                    If NorleNix.Common.ComCmd.ReadPLCDebugData Then
                        ' Reads as many registers from 6100 as PLC_Debug_Data holds and copies
                        ' them over one by one.
                        If ReadWriteData(ModAddr, &H3, 6100, Mod_PLCReadWrite.PLC_Debug_Data.Length, Nothing, -1, -1) = False Then
                            WorkNum = 0
                            Exit Sub
                        Else
                            For i As Integer = 0 To Mod_PLCReadWrite.PLC_Debug_Data.Length - 1
                                Mod_PLCReadWrite.PLC_Debug_Data(i) = InData(i)
                            Next
                        End If
                    End If
                    ' While the PLC editor is open and no configuration transfer is pending,
                    ' polling stops here. WorkNum stays 2, so the next call walks on to step 3
                    ' instead of dispatching.
                    If ComCmd_Loc.EditPLC = True And NorleNix.Common.ComCmd.RConfig = False And NorleNix.Common.ComCmd.WConfig = False Then
                        Exit Sub
                    End If
                    ' Version registers are refreshed on every poll, so MainBuild follows the
                    ' connected board. MainBuild gates the password checks and the 9500/2900
                    ' blocks.
                    If ReadWriteData(ModAddr, &H3, Addr_MainBuildAdd, 3, Nothing, -1, -1) = False Then
                        WorkNum = 0
                        Exit Sub
                    Else
                        MainBuild = InData(0)                       '1 主板版本号 地址5000
                        MainBuild2PC = InData(1)                    '2 软件版本号 地址5001
                        ShowBuild2PC = InData(2)                    '3 软件版本号 地址5002
                    End If
                    ' Reads 163 registers from address 0. Word 0 carries the alarm bits tested
                    ' next.
                    If ReadWriteData(ModAddr, &H3, &H0, 163, Nothing, -1, -1) = False Then
                        WorkNum = 0
                        Exit Sub
                    Else
                        For i As Integer = 0 To 162
                            RealTimeByteData(i) = InData(i)
                        Next
                    End If
                    ' Bits 9 to 15 of word 0 are tested in that order and the first set bit
                    ' decides. For example, with bits 10 and 14 both set, the result is the alarm
                    ' of bit 10, not the warning of bit 14. No bit set gives no alarm.
                    If NorleNix.SharedFun.BitUshortN(RealTimeByteData(0), 9) Then
                        AlarmType = NorleNix.Common._AlarmType.跳闸停机报警
                    ElseIf NorleNix.SharedFun.BitUshortN(RealTimeByteData(0), 10) Then
                        AlarmType = NorleNix.Common._AlarmType.跳闸报警
                    ElseIf NorleNix.SharedFun.BitUshortN(RealTimeByteData(0), 11) Then
                        AlarmType = NorleNix.Common._AlarmType.安全跳闸停机报警
                    ElseIf NorleNix.SharedFun.BitUshortN(RealTimeByteData(0), 12) Then
                        AlarmType = NorleNix.Common._AlarmType.安全跳闸报警
                    ElseIf NorleNix.SharedFun.BitUshortN(RealTimeByteData(0), 13) Then
                        AlarmType = NorleNix.Common._AlarmType.闭锁
                    ElseIf NorleNix.SharedFun.BitUshortN(RealTimeByteData(0), 14) Then
                        AlarmType = NorleNix.Common._AlarmType.警告
                    ElseIf NorleNix.SharedFun.BitUshortN(RealTimeByteData(0), 15) Then
                        AlarmType = NorleNix.Common._AlarmType.指示
                    Else
                        AlarmType = NorleNix.Common._AlarmType.无报警
                    End If
                    ' A live-only request reads the live block, then stores 1 and leaves. The next
                    ' call polls again without reaching the password, monitor or dispatch parts
                    ' below.
                    If NorleNix.Common.ComCmd.ReadMonitorAlong Then
                        If Not ReadMonitorData() Then
                            Exit Sub
                        End If
                        WorkNum = 1
                        Exit Sub
                    ElseIf NorleNix.Common.ComCmd.ReadSyncConfig Then      '2200
                        If Not ReadMonitorData() Then
                            Exit Sub
                        End If
                        '读同期点
                        If BigConfig_2200.ReadModValue(False) = False Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        If BigConfig_2400.ReadModValue(False) = False Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        '读同期点
                    End If
                    '读密码
                    If ReadWriteData(ModAddr, &H3, CType(Addr_Config_Module + 3, ULong), 1, Nothing, -1, -1) = False Then
                        WorkNum = 0
                        Exit Sub
                    Else
                        ' The module password register is kept as its decimal text; for example, a
                        ' register value of 1234 becomes "1234".
                        ModPassword = CType(InData(0), String)
                    End If
                    ' Registers 5000 and 5500 each give one word, kept in User1Pwd and User2Pwd.
                    ' They are 500 registers apart, so two single-word reads are made.
                    If ReadWriteData(ModAddr, &H3, 5000, 1, Nothing, -1, -1) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    User1Pwd = InData(0)
                    If ReadWriteData(ModAddr, &H3, 5500, 1, Nothing, -1, -1) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    User2Pwd = InData(0)
                    ' Full monitor request: live block, the 200 alarm words, then blocks 1150,
                    ' 1650, 2200 and 2400. Any failure stops the poll before the dispatch.
                    If NorleNix.Common.ComCmd.ReadMonitorData Then
                        If Not ReadMonitorData() Then
                            Exit Sub
                        End If
                        If Not ReadMonitorAlarmData() Then
                            Exit Sub
                        End If
                        If BigConfig_1150.ReadModValue(False) = False Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        If BigConfig_1650.ReadModValue(False) = False Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        If BigConfig_2200.ReadModValue(False) = False Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        If BigConfig_2400.ReadModValue(False) = False Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        ' Blocks 1800, 1950, 4000 to 4300, 10000 and 20000 are added only when
                        ' ReadMonitorString is also set.
                        If NorleNix.Common.ComCmd.ReadMonitorString Then
                            If BigConfig_1800.ReadModValue(False) = False Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            If BigConfig_1950.ReadModValue(False) = False Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            If BigConfig_4000.ReadModValue(False) = False Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            If BigConfig_4100.ReadModValue(False) = False Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            If BigConfig_4200.ReadModValue(False) = False Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            If BigConfig_4300.ReadModValue(False) = False Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            If BigConfig_10000.ReadModValue(False) = False Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            If BigConfig_20000.ReadModValue(False) = False Then
                                WorkNum = 0
                                Exit Sub
                            End If
                        End If
                    End If
                    ' XB request: live block, then 708 registers from Addr_Config_XieBo copied
                    ' into RealXBData.
                    If NorleNix.Common.ComCmd.ReadXBData Then
                        If Not ReadMonitorData() Then
                            Exit Sub
                        End If
                        If ReadWriteData(ModAddr, &H3, Addr_Config_XieBo, 708, Nothing, -1, -1) = False Then
                            WorkNum = 0
                            Exit Sub
                        Else
                            For i As Integer = 0 To 707
                                RealXBData(i) = InData(i)
                            Next
                        End If
                    End If
                    ' DUOJI request: block 2400, then a count word at Addr_Monitor_DUOJI followed
                    ' by that many 15-word records.
                    If NorleNix.Common.ComCmd.ReadMonitorDUOJI Then
                        If BigConfig_2400.ReadModValue(False) = False Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        If ReadWriteData(ModAddr, &H3, Addr_Monitor_DUOJI, 1, Nothing, -1, -1) = False Then
                            WorkNum = 0
                            Exit Sub
                        Else
                            ' A count of 0 empties both arrays, because ReDim to -1 gives zero
                            ' elements, instead of keeping old records.
                            If InData(0) > 0 Then
                                ' CanRead is False while the arrays are rebuilt and is set back to
                                ' True only after every record is decoded. If the record read
                                ' fails, it stays False.
                                CanRead = False
                                ' Example: a count of 3 sizes RealDJData to 45 words and
                                ' DATARecord to 3 records, then requests 45 registers starting one
                                ' past the count word.
                                ReDim RealDJData(InData(0) * 15 - 1)
                                ReDim DATARecord(InData(0) - 1)
                                If ReadWriteData(ModAddr, &H3, Addr_Monitor_DUOJI + 1, InData(0) * 15, Nothing, -1, -1) = False Then
                                    WorkNum = 0
                                    Exit Sub
                                End If
                                ' DATARecord.Length * 15 equals the requested word count, so
                                ' exactly the words read are copied.
                                For i As Integer = 0 To DATARecord.Length * 15 - 1
                                    RealDJData(i) = InData(i)
                                Next
                                Dim w As Integer = 0
                                ' Walks the words 15 at a time while w counts records, so record w
                                ' starts at word 15*w. Only words 0 to 8 of each record are
                                ' decoded.
                                For i As Integer = 0 To RealDJData.Length - 1 Step 15 '【DATAID W16：8】
                                    ' Word 0 packs two bytes: the low byte is DATAID and the high
                                    ' byte PRIORITY. A word of &H0205 gives DATAID 5 and PRIORITY
                                    ' 2.
                                    DATARecord(w).DATAID = CStr(RealDJData(i) Mod 256)
                                    DATARecord(w).PRIORITY = CStr(RealDJData(i) >> 8)
                                    DATARecord(w).DATASTATE = CStr(RealDJData(i + 1))
                                    ' The three 32-bit values come from word pairs 2-3, 4-5 and
                                    ' 6-7. Each pair is passed to CU16toInt32 with the later word
                                    ' first.
                                    DATARecord(w).DATAYG = NorleNix.SharedFun.CU16toInt32(RealDJData(i + 3), RealDJData(i + 2), False)
                                    DATARecord(w).DATAWG = NorleNix.SharedFun.CU16toInt32(RealDJData(i + 5), RealDJData(i + 4), False)
                                    DATARecord(w).DATAVOLT = NorleNix.SharedFun.CU16toInt32(RealDJData(i + 7), RealDJData(i + 6), False)
                                    DATARecord(w).DATAFRE = CStr(RealDJData(i + 8))
                                    w = w + 1
                                Next
                                CanRead = True
                            Else
                                ReDim RealDJData(-1)
                                ReDim DATARecord(-1)
                            End If
                        End If
                    End If
                    ' JZ request: live block and blocks 1650, 2050 and 2700, then 53 registers
                    ' from Addr_Config_Adjust into JZSJData.
                    If NorleNix.Common.ComCmd.ReadJZData Then
                        If Not ReadMonitorData() Then
                            Exit Sub
                        End If
                        If BigConfig_1650.ReadModValue(False) = False Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        If BigConfig_2050.ReadModValue(False) = False Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        If BigConfig_2700.ReadModValue(False) = False Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        ' 53 words cover offsets 0 to 52 from Addr_Config_Adjust. That range
                        ' includes offset &H33 (51), which the calibration step treats specially.
                        If ReadWriteData(ModAddr, &H3, Addr_Config_Adjust, 53, Nothing, -1, -1) = False Then
                            WorkNum = 0
                            Exit Sub
                        Else
                            For i As Integer = 0 To 52
                                JZSJData(i) = InData(i)
                            Next
                        End If
                    End If
                End If
                ' Dispatch: each target is one less than its case because the next call increments
                ' first. RemoteControl stores 3 to reach case 4, and ReadUnicode stores 11 to
                ' reach case 12. The first pending flag in this order wins; with none pending, 1
                ' keeps the cycle polling.
                If NorleNix.Common.ComCmd.RModeConfig Then
                    WorkNum = 2
                ElseIf NorleNix.Common.ComCmd.RemoteControl <> 0 Then
                    WorkNum = 3
                ElseIf NorleNix.Common.ComCmd.RConfig Then
                    WorkNum = 4
                ElseIf NorleNix.Common.ComCmd.WConfig Then
                    WorkNum = 5
                ElseIf NorleNix.Common.ComCmd.ReadEventLog Then
                    WorkNum = 6
                ElseIf NorleNix.Common.ComCmd.ClrEventLog Then
                    WorkNum = 7
                ElseIf NorleNix.Common.ComCmd.WriteJZData > 0 Then
                    WorkNum = 8
                ElseIf NorleNix.Common.ComCmd.ReadMoreEventLog_Big Or NorleNix.Common.ComCmd.ReadMoreEventLog_Small Then
                    WorkNum = 9
                ElseIf NorleNix.Common.ComCmd.ClrMoreEventLog Then
                    WorkNum = 10
                ElseIf NorleNix.Common.ComCmd.ReadUnicode Then
                    WorkNum = 11
                ElseIf NorleNix.Common.ComCmd.WriteLangString Then
                    WorkNum = 12
                ElseIf NorleNix.Common.ComCmd.CompareConfig Then
                    WorkNum = 13
                Else
                    WorkNum = 1
                End If
            ' Mode-read step: only clears RModeConfig. Either way WorkNum stays 3, so the next
            ' call moves to step 4.
            Case 3
                If NorleNix.Common.ComCmd.RModeConfig = False Then Exit Sub
                NorleNix.Common.ComCmd.RModeConfig = False
            ' Remote-control step on the main board. The command value minus one is the coil
            ' address written with Modbus function code 5, so RemoteControl = 1 switches coil 0.
            Case 4
                If NorleNix.Common.MainConn Or NorleNix.Common.UsbConn = &H1 Or NorleNix.Common.UsbConn = &H3 Then
                    ' With no command pending, the step exits and the next call moves on to step
                    ' 5.
                    If NorleNix.Common.ComCmd.RemoteControl = 0 Then Exit Sub
                    ' Build 11 and later require the module password first; older builds go
                    ' straight to the coil write.
                    If MainBuild >= 11 Then
                        Dim timenow1 As DateTime = Now()
                        '读密码
                        Select Case ReadModulePassword()
                            ' ReadModulePassword results: 0 is a communication failure and 2 a
                            ' refused password, and both end with a message and a return to
                            ' polling. Result 3 ends silently with WorkNum left at 4. Any other
                            ' value goes on to the write.
                            Case 0
                                RemoteContorlFlag = 1
                                NorleNix.Common.ComCmd.RemoteControl = 0
                                WorkNum = 1
                                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.通讯失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                                Exit Sub
                            Case 2
                                RemoteContorlFlag = 1
                                NorleNix.Common.ComCmd.RemoteControl = 0
                                WorkNum = 1
                                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.没有权限), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                                Exit Sub
                            Case 3
                                RemoteContorlFlag = 1
                                NorleNix.Common.ComCmd.RemoteControl = 0
                                Exit Sub
                        End Select
                        ' Measures the time spent in the password step. If it took 10 seconds or
                        ' more and a TCP client exists, the link is closed, reopened and given 100
                        ' ms before the coil write.
                        Dim timenow2 As DateTime = Now()
                        Dim time As TimeSpan = timenow2.Subtract(timenow1)
                        If time.TotalSeconds >= 10 AndAlso TCPClient IsNot Nothing Then
                            TCPClient.DisConnect()
                            TCPClient.Connect()
                            Thread.Sleep(100)
                        End If
                        LostOperateTime = DateTime.Now
                    End If
                    ' The flag picks the coil value: 0 writes &H0 (off) and any other value writes
                    ' &HFF00 (on), the two values function code 5 accepts. The flag is set to 1
                    ' after each completed write, so later writes send &HFF00 until it is set back
                    ' to 0.
                    If RemoteContorlFlag = 0 Then
                        ' A failed write clears the command and stores 0, so the next call resets
                        ' instead of repeating the write.
                        If ReadWriteData(ModAddr, &H5, CType(NorleNix.Common.ComCmd.RemoteControl - 1, ULong), &H0, Nothing, -1, -1) = False Then
                            WorkNum = 0
                            NorleNix.Common.ComCmd.RemoteControl = 0
                            Exit Sub
                        End If
                    Else
                        If ReadWriteData(ModAddr, &H5, CType(NorleNix.Common.ComCmd.RemoteControl - 1, ULong), &HFF00, Nothing, -1, -1) = False Then
                            WorkNum = 0
                            NorleNix.Common.ComCmd.RemoteControl = 0
                            Exit Sub
                        End If
                    End If
                    RemoteContorlFlag = 1
                    NorleNix.Common.ComCmd.RemoteControl = 0
                    WorkNum = 1
                End If
            ' Configuration read step. RConfig must still be set; otherwise the step exits and the
            ' next call moves to step 6.
            Case 5
                If NorleNix.Common.ComCmd.RConfig = False Then Exit Sub
                If NorleNix.Common.MainConn Or NorleNix.Common.UsbConn = &H1 Or NorleNix.Common.UsbConn = &H3 Then
                    ' MainBuild of -1 is treated as not yet read. The version registers are read
                    ' first because build 11 decides which blocks follow.
                    If MainBuild = -1 Then
                        '1 主板版本号 地址5000
                        '2 软件版本号 地址5001
                        '3 软件版本号 地址5002
                        If ReadWriteData(ModAddr, &H3, Addr_MainBuildAdd, 3, Nothing, -1, -1) = False Then
                            WorkNum = 0
                            Exit Sub
                        Else
                            MainBuild = InData(0)                       '1 主板版本号 地址5000
                            MainBuild2PC = InData(1)                    '2 软件版本号 地址5001
                            ShowBuild2PC = InData(2)                    '3 软件版本号 地址5002
                        End If
                    End If
                    ' Blocks are read in a fixed order, with the second argument rising from 4 to
                    ' 99 across the calls. Any False result leaves the step at once, skipping the
                    ' later blocks, the PLC read and the completion message.
                    If ReadConfig(BigConfig_1000, 4, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_1150, 8, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_1350, 12, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_1600, 16, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_1650, 20, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_1800, 24, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_1950, 28, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_2050, 32, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_2100, 36, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_2200, 40, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_2400, 44, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_2600, 48, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_2700, 52, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_3000, 56, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_4000, 57, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_4100, 58, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_4200, 59, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_4300, 60, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_4600, 66, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_4680, 68, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_4800, 70, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_5000, 74, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_5500, 78, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_10000, 88, False) = False Then Exit Sub
                    If ReadConfig(BigConfig_20000, 94, False) = False Then Exit Sub

                    ' Blocks 9500 and 2900 are read only when MainBuild is 11 or more.
                    If MainBuild >= 11 Then
                        If ReadConfig(BigConfig_9500, 96, False) = False Then Exit Sub
                        If ReadConfig(Bigconfig_2900, 98, False) = False Then Exit Sub
                    End If

                    ' Of the failures in this step, only a failed PLC read clears RConfig, hides
                    ' the bar and tells the user from here.
                    If ReadPLCData() = False Then
                        WorkNum = 0
                        NorleNix.Common.ComCmd.RConfig = False
                        NorleNix.Common.ProgressBar.Visible = False
                        MsgBox(Info(ParaSet_HPM6_PPU.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                        Exit Sub
                    End If
                End If
                ' On the display link, block 2700 is read again with the last argument True.
                If NorleNix.Common.ShowConn Or NorleNix.Common.UsbConn = &H2 Or NorleNix.Common.UsbConn = &H4 Then
                    If ReadConfig(BigConfig_2700, 99, True) = False Then Exit Sub
                End If
                ' Copies the first field of each 6-entry group into selectindex. Block 1800
                ' entries 0, 6 ... 114 fill 0 to 19, and block 4000 fills 20 to 35: for example,
                ' index 23 takes entry (23 - 20) * 6 = 18. Block 4100 fills 36 to 51.
                For i As Integer = 0 To 19
                    selectindex(i) = BigConfig_1800.ConfigList(0 + i * 6).IndataValue
                Next
                For i As Integer = 20 To 35
                    selectindex(i) = BigConfig_4000.ConfigList(0 + (i - 20) * 6).IndataValue
                Next
                For i As Integer = 36 To 51
                    selectindex(i) = BigConfig_4100.ConfigList(0 + (i - 36) * 6).IndataValue
                Next
                ' CustomBusList takes the first 100 entries of block 4800 one to one.
                For i As Integer = 0 To 99
                    CustomBusList(i) = BigConfig_4800.ConfigList(i).IndataValue
                Next
                NorleNix.Common.ProgressBar.Value = 100
                NorleNix.Common.ProgressBar.Visible = False
                NorleNix.Common.ProgressBar.Value = 0
                NorleNix.Common.ProgressBarFont.Visible = False
                NorleNix.Common.ProgressBarFont.Value = 0
                NorleNix.Common.ComCmd.RConfig = False
                ' fr.Enabled is switched off and on with ReadValueFlag True, and the flag is
                ' cleared right after. The write step makes the same toggle after setting the flag
                ' False.
                ReadValueFlag = True
                fr.Enabled = False
                fr.Enabled = True
                ReadValueFlag = False
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.读取配置完成), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
            ' Configuration write step: main-board blocks go through ReadModConfig after
            ' FrmCompareDialog is accepted, then the display block. After that come the main-board
            ' writes with the PLC program, then display, font and picture.
            Case 6
                If NorleNix.Common.ComCmd.WConfig = False Then Exit Sub

                ReadValueFlag = False
                fr.Enabled = False
                fr.Enabled = True

                ' ShowCompare records that the dialog was already shown for the main board, so the
                ' display side does not ask a second time.
                Dim ShowCompare As Boolean = False
                If NorleNix.Common.MainConn Or NorleNix.Common.UsbConn = &H1 Or NorleNix.Common.UsbConn = &H3 Then
                    Dim timenow1 As DateTime = Now()
                    '读密码
                    If MainBuild >= 11 Then
                        ' Password results: 0 aborts with a failure message and returns to
                        ' polling. Results 2 and 3 abort silently and leave WorkNum at 6, so the
                        ' next call walks on to step 7.
                        Select Case ReadModulePassword()
                            Case 0
                                NorleNix.Common.ComCmd.WConfig = False
                                NorleNix.Common.ProgressBar.Visible = False
                                NorleNix.Common.ProgressBar.Value = 0
                                NorleNix.Common.BtnCancel.Visible = False
                                WorkNum = 1
                                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                                Exit Sub
                            Case 2
                                NorleNix.Common.ComCmd.WConfig = False
                                NorleNix.Common.ProgressBar.Visible = False
                                NorleNix.Common.ProgressBar.Value = 0
                                NorleNix.Common.BtnCancel.Visible = False
                                Exit Sub
                            Case 3
                                NorleNix.Common.ComCmd.WConfig = False
                                NorleNix.Common.ProgressBar.Visible = False
                                NorleNix.Common.ProgressBar.Value = 0
                                NorleNix.Common.BtnCancel.Visible = False
                                Exit Sub
                        End Select
                        LostOperateTime = DateTime.Now
                    End If
                    '读密码
                    '保存配置
                    Dim frm As New FrmCompareDialog
                    ShowCompare = True
                    ' Only OK continues. Any other result cancels the whole write and hides the
                    ' bar and cancel button.
                    If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Else
                        NorleNix.Common.ProgressBar.Visible = False
                        NorleNix.Common.ProgressBar.Value = 0
                        NorleNix.Common.ComCmd.WConfig = False
                        NorleNix.Common.BtnCancel.Visible = False
                        WorkNum = 1
                        Exit Sub
                    End If
                    '保存配置
                    '重连
                    Try
                        ' The time is measured from before the password step to after the dialog
                        ' closes, so a long wait at the dialog also triggers the reconnect. Any
                        ' exception from the reconnect is caught and the write goes ahead.
                        If Not TCPClient Is Nothing Then
                            Dim timenow2 As DateTime = Now()
                            Dim time As TimeSpan = timenow2.Subtract(timenow1)
                            If time.TotalSeconds >= 10 Then
                                TCPClient.DisConnect()
                                TCPClient.Connect()
                                Thread.Sleep(100)
                            End If
                        End If
                    Catch ex As Exception

                    End Try
                    '重连
                    NorleNix.Common.ProgressBar.Visible = True
                    NorleNix.Common.ProgressBar.Value = 1
                    NorleNix.Common.BtnCancel.Visible = True
                    '按顺序，一次写多个寄存器
                    If ReadModConfig(BigConfig_1000, 1, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_1150, 2, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_1350, 3, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_1600, 4, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_1650, 5, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_1800, 6, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_1950, 7, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_2050, 8, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_2100, 9, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_2200, 10, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_2400, 11, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_2600, 12, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_2700, 13, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_3000, 14, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_4000, 15, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_4100, 16, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_4200, 17, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_4300, 18, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_4600, 21, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_4680, 22, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_4800, 23, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_5000, 24, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_5500, 25, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_10000, 27, False) = False Then Exit Sub
                    If ReadModConfig(BigConfig_20000, 30, False) = False Then Exit Sub

                    ' On build 11 and later, blocks 9500 and 2900 are handled too, both with the
                    ' same second argument.
                    If MainBuild >= 11 Then
                        If ReadModConfig(BigConfig_9500, 25, False) = False Then Exit Sub
                        If ReadModConfig(Bigconfig_2900, 25, False) = False Then Exit Sub
                    End If
                End If
                If NorleNix.Common.ShowConn Or NorleNix.Common.UsbConn = &H2 Or NorleNix.Common.UsbConn = &H4 Then
                    Dim frm As New FrmCompareDialog
                    ' The dialog is shown here only when the main-board branch did not show it.
                    ' When it did, block 2700 is not passed through ReadModConfig at all.
                    If ShowCompare = False Then
                        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                            If ReadModConfig(BigConfig_2700, 30, True) = False Then Exit Sub
                        Else
                            NorleNix.Common.ProgressBar.Visible = False
                            NorleNix.Common.ProgressBar.Value = 0
                            NorleNix.Common.ComCmd.WConfig = False
                            NorleNix.Common.BtnCancel.Visible = False
                            WorkNum = 1
                            Exit Sub
                        End If
                    End If
                End If
                If NorleNix.Common.MainConn Or NorleNix.Common.UsbConn = &H1 Or NorleNix.Common.UsbConn = &H3 Then
                    ' Writes go in a fixed order with three numeric arguments per block. A False
                    ' result ends the step at once, with no message from here.
                    If WriteConfig(BigConfig_1000, 30, 1, 1, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_1150, 31, 2, 11, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_1350, 33, 2, 24, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_1600, 35, 2, 40, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_1650, 37, 2, 44, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_1800, 39, 2, 54, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_1950, 41, 2, 64, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_2050, 43, 2, 71, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_2100, 45, 2, 75, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_2200, 47, 3, 82, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_2400, 50, 3, 95, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_2600, 53, 3, 108, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_2700, 56, 3, 115, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_3000, 59, 3, 170, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_4000, 62, 3, 128, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_4100, 65, 3, 135, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_4200, 68, 3, 142, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_4300, 71, 3, 149, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_4600, 80, 3, 202, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_4680, 83, 1, 202, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_4800, 84, 1, 215, False) = False Then Exit Sub
                    ' Blocks 5000 and 5500 are written only at user level 9; other levels skip
                    ' them and continue.
                    If UserQX = 9 Then
                        If WriteConfig(BigConfig_5000, 85, 2, -1, False) = False Then Exit Sub
                        If WriteConfig(BigConfig_5500, 87, 2, -1, False) = False Then Exit Sub
                    End If
                    ' Block 20000 is written before block 10000, the reverse of the read order.
                    If WriteConfig(BigConfig_20000, 89, 4, 228, False) = False Then Exit Sub
                    If WriteConfig(BigConfig_10000, 93, 4, 228, False) = False Then Exit Sub

                    If MainBuild >= 11 Then
                        If WriteConfig(BigConfig_9500, 97, 1, 244, False) = False Then Exit Sub
                        If WriteConfig(Bigconfig_2900, 98, 1, 244, False) = False Then Exit Sub
                    End If
                    ' The PLC program is written, after every main-board block, when WritePLC is
                    ' set or the editor opened or edited a program (OpenNewPlcFlag), as for HPM6.
                    If NorleNix.Common.ComCmd.WritePLC Or OpenNewPlcFlag Then
                        If WritePLCData() = False Then
                            WorkNum = 0
                            NorleNix.Common.ComCmd.WConfig = False
                            NorleNix.Common.ProgressBar.Visible = False
                            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                            NorleNix.Common.BtnCancel.Visible = False
                            Exit Sub
                        End If
                    End If
                End If
                ' Display side: block 2700, then the font, then the picture when WritePicture is
                ' set. Font and picture failures clear WConfig, store 0 and report.
                If NorleNix.Common.ShowConn Or NorleNix.Common.UsbConn = &H2 Or NorleNix.Common.UsbConn = &H4 Then
                    If WriteConfig(BigConfig_2700, 97, 3, 115, True) = False Then Exit Sub
                    If WriteFont(False) = False Then
                        WorkNum = 0
                        NorleNix.Common.ComCmd.WConfig = False
                        NorleNix.Common.ProgressBar.Visible = False
                        MsgBox(Info(ParaSet_HPM6_PPU.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                        NorleNix.Common.BtnCancel.Visible = False
                        Exit Sub
                    End If
                    If NorleNix.Common.ComCmd.WritePicture Then
                        If WritePicture() = False Then
                            WorkNum = 0
                            NorleNix.Common.ComCmd.WConfig = False
                            NorleNix.Common.ProgressBar.Visible = False
                            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                            NorleNix.Common.BtnCancel.Visible = False
                            Exit Sub
                        End If
                    End If
                End If
                ' On completion WConfig is cleared and WorkNum stays 6, so later calls walk on
                ' through the remaining steps back to polling.
                NorleNix.Common.ComCmd.WConfig = False
                NorleNix.Common.ProgressBar.Visible = False
                NorleNix.Common.BtnCancel.Visible = False
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
            ' Log read step on the main board. ReadWhichLog False picks ReadAlarmlog and True
            ' picks ReadEventlog; both paths clear ReadEventLog whatever the result.
            Case 7
                If NorleNix.Common.MainConn Or NorleNix.Common.UsbConn = &H1 Or NorleNix.Common.UsbConn = &H3 Then
                    If NorleNix.Common.ComCmd.ReadEventLog = False Then Exit Sub
                    If NorleNix.Common.ComCmd.ReadWhichLog = False Then
                        '读历史记录
                        If ReadAlarmlog() Then
                            NorleNix.Common.ProgressBar.Visible = False
                            NorleNix.Common.ComCmd.ReadEventLog = False
                            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.读历史记录成功), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                        Else
                            WorkNum = 0
                            NorleNix.Common.ComCmd.ReadEventLog = False
                            NorleNix.Common.ProgressBar.Visible = False
                            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.读历史记录失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                        End If
                    Else
                        If ReadEventlog() Then
                            NorleNix.Common.ProgressBar.Visible = False
                            NorleNix.Common.ComCmd.ReadEventLog = False
                            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.读历史记录成功), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                        Else
                            WorkNum = 0
                            NorleNix.Common.ComCmd.ReadEventLog = False
                            NorleNix.Common.ProgressBar.Visible = False
                            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.读历史记录失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                        End If
                    End If
                Else

                End If
            ' Log clear step. ClrEventLog is cleared after the attempt whether it succeeded or
            ' not, so a failed clear is not repeated.
            Case 8
                If NorleNix.Common.MainConn Or NorleNix.Common.UsbConn = &H1 Or NorleNix.Common.UsbConn = &H3 Then
                    If NorleNix.Common.ComCmd.ClrEventLog = False Then Exit Sub
                    If NorleNix.Common.ComCmd.ReadWhichLog = False Then
                        If ClearEvent() = False Then
                            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                            NorleNix.Common.ComCmd.ClrEventLog = False
                        Else
                            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.清除历史记录成功), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                        End If
                    Else
                        If ClearEventLog() = False Then
                            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                            NorleNix.Common.ComCmd.ClrEventLog = False
                        Else
                            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.清除历史记录成功), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                        End If
                    End If
                    NorleNix.Common.ComCmd.ClrEventLog = False
                End If
            ' Calibration write step. WriteJZData holds the base register address, with 0 meaning
            ' nothing to write.
            Case 9
                If NorleNix.Common.ComCmd.WriteJZData = 0 Then Exit Sub
                ' Build 11 and later require user level 2 or 9 plus a password check; earlier
                ' builds skip both.
                If MainBuild >= 11 Then
                    If Not UserQX = 2 And Not UserQX = 9 Then
                        ReDim JZAddrBuf(0)
                        NorleNix.Common.ComCmd.WriteJZData = 0
                        NorleNix.Common.ComCmd.WriteJZTime = False
                        WorkNum = 1
                        MsgBox(Info(ParaSet_HPM6_PPU.info_Text.没有权限), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                        Exit Sub
                    End If
                    Dim timenow1 As DateTime = Now()
                    '读密码
                    Select Case ReadModulePassword()
                        ' Only results 0 and 2 stop the write. Any other result, 3 included,
                        ' continues.
                        Case 0
                            RemoteContorlFlag = 1
                            NorleNix.Common.ComCmd.WriteJZData = 0
                            WorkNum = 1
                            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.通讯失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                            Exit Sub
                        Case 2
                            RemoteContorlFlag = 1
                            NorleNix.Common.ComCmd.WriteJZData = 0
                            WorkNum = 1
                            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.没有权限), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                            Exit Sub
                    End Select
                    ' Reconnects the TCP link when the password step took 10 seconds or more, as
                    ' in the remote-control step.
                    Dim timenow2 As DateTime = Now()
                    Dim time As TimeSpan = timenow2.Subtract(timenow1)
                    If time.TotalSeconds >= 10 AndAlso TCPClient IsNot Nothing Then
                        TCPClient.DisConnect()
                        TCPClient.Connect()
                        Thread.Sleep(100)
                    End If
                    LostOperateTime = DateTime.Now
                End If
                ' With USBHost2700_DFlag set, the buffer goes to the display through
                ' ReadWriteDataShow instead of the main board. After the display writes, or when
                ' no display link applies, the command and the flag are cleared.
                If USBHost2700_DFlag Then
                    If NorleNix.Common.ShowConn Or NorleNix.Common.UsbConn = &H2 Or NorleNix.Common.UsbConn = &H4 Then
                        If NorleNix.Common.ComCmd.WriteJZData = 0 Then Exit Sub
                        For i As Integer = 0 To JZDataBuf.Length - 1
                            ' Entries equal to &HFFFF are skipped, so the buffer can carry gaps.
                            ' Every other entry i goes to register (WriteJZData And &HFFFF) + i;
                            ' for example, base &H1200 and i = 3 give &H1203.
                            If JZDataBuf(i) <> &HFFFFL Then
                                If ReadWriteDataShow(&H0, &H6, (NorleNix.Common.ComCmd.WriteJZData And &HFFFF&) + i, JZDataBuf(i), Nothing, -1, -1) = False Then
                                    WorkNum = 0
                                    NorleNix.Common.ComCmd.WriteJZData = 0
                                    Exit Sub
                                End If
                            End If
                        Next
                        NorleNix.Common.ComCmd.WriteJZData = 0
                        NorleNix.Common.ComCmd.WriteJZTime = False
                        WorkNum = 1
                    End If
                    NorleNix.Common.ComCmd.WriteJZData = 0
                    NorleNix.Common.ComCmd.WriteJZTime = False
                    WorkNum = 1
                    USBHost2700_DFlag = False
                Else
                    ' Main-board branch: same skip rule and addressing, using function code 6 and
                    ' station address 0 instead of ModAddr.
                    If NorleNix.Common.MainConn Or NorleNix.Common.UsbConn = &H1 Or NorleNix.Common.UsbConn = &H3 Then
                        If NorleNix.Common.ComCmd.WriteJZData = 0 Then Exit Sub
                        For i As Integer = 0 To JZDataBuf.Length - 1
                            If JZDataBuf(i) <> &HFFFFL Then
                                ' With WriteJZTime set, entries 5 and 6 are overwritten with the
                                ' current minute and second before each write. They therefore
                                ' carry the time of sending, not of filling the buffer.
                                If NorleNix.Common.ComCmd.WriteJZTime Then
                                    JZDataBuf(5) = Now().Minute
                                    JZDataBuf(6) = Now().Second
                                End If
                                ' At the address &H33 past Addr_Config_Adjust, each entry takes
                                ' its own register from JZAddrBuf instead of following on from the
                                ' base. JZAddrBuf is cut back to one element after the loop.
                                If NorleNix.Common.ComCmd.WriteJZData = CType(&H33 + Addr_Config_Adjust, ULong) Then
                                    If ReadWriteData(&H0, &H6, JZAddrBuf(i), CType(JZDataBuf(i), UInt16), Nothing, -1, -1) = False Then
                                        WorkNum = 0
                                        NorleNix.Common.ComCmd.WriteJZData = 0
                                        Exit Sub
                                    End If
                                Else
                                    If ReadWriteData(&H0, &H6, (NorleNix.Common.ComCmd.WriteJZData And &HFFFF&) + i, CType(JZDataBuf(i), UInt16), Nothing, -1, -1) = False Then
                                        WorkNum = 0
                                        NorleNix.Common.ComCmd.WriteJZData = 0
                                        Exit Sub
                                    End If
                                End If
                                ' For &H17C0 and &H17C1 the restore message appears after each
                                ' entry written, so a buffer of several entries shows it several
                                ' times.
                                If NorleNix.Common.ComCmd.WriteJZData = &H17C0 Or NorleNix.Common.ComCmd.WriteJZData = &H17C1 Then
                                    MsgBox(Info(ParaSet_HPM6_PPU.info_Text.恢复成功), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                                End If
                            End If
                        Next
                        ReDim JZAddrBuf(0)
                        NorleNix.Common.ComCmd.WriteJZData = 0
                        NorleNix.Common.ComCmd.WriteJZTime = False
                        WorkNum = 1
                    End If
                End If
            ' Extended log read step. Big and Small requests may both be pending and are handled
            ' in that order within one call.
            Case 10
                If NorleNix.Common.MainConn Or NorleNix.Common.UsbConn = &H1 Or NorleNix.Common.UsbConn = &H3 Then
                    If NorleNix.Common.ComCmd.ReadMoreEventLog_Big = False And NorleNix.Common.ComCmd.ReadMoreEventLog_Small = False Then Exit Sub
                    If MainBuild >= 11 Then
                        ' On build 11 and later only user levels 1, 2 and 9 may read, and a
                        ' password check follows. A refusal clears ReadMoreEventLog_Big and stores
                        ' 0.
                        If Not UserQX = 1 And Not UserQX = 2 And Not UserQX = 9 Then
                            WorkNum = 0
                            NorleNix.Common.ComCmd.ReadMoreEventLog_Big = False
                            NorleNix.Common.ProgressBar.Visible = False
                            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.没有权限), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                            Exit Sub
                        End If
                        ' Only password results 0 and 2 stop the read; other results continue.
                        Select Case ReadModulePassword()
                            Case 0
                                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.通讯失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                                WorkNum = 0
                                NorleNix.Common.ComCmd.ReadMoreEventLog_Big = False
                                NorleNix.Common.ProgressBar.Visible = False
                                Exit Sub
                            Case 2
                                WorkNum = 0
                                NorleNix.Common.ComCmd.ReadMoreEventLog_Big = False
                                NorleNix.Common.ProgressBar.Visible = False
                                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.没有权限), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                                Exit Sub
                        End Select
                        LostOperateTime = DateTime.Now
                    End If
                    If NorleNix.Common.ComCmd.ReadMoreEventLog_Big Then
                        If ReadMoreEventlog_Big() Then
                            NorleNix.Common.ProgressBar.Visible = False
                            NorleNix.Common.ComCmd.ReadMoreEventLog_Big = False
                            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.读历史记录成功), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                        Else
                            WorkNum = 0
                            NorleNix.Common.ComCmd.ReadMoreEventLog_Big = False
                            NorleNix.Common.ProgressBar.Visible = False
                            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.读历史记录失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                            Exit Sub
                        End If
                    End If
                    If NorleNix.Common.ComCmd.ReadMoreEventLog_Small Then
                        ' The small read starts at MoreEventRecord_SmallAddr and reports success
                        ' through ReadMoreOverEvent_Small instead of a message box.
                        If ReadMoreEventlog_Small(MoreEventRecord_SmallAddr) Then
                            NorleNix.Common.ProgressBar.Visible = False
                            NorleNix.Common.ComCmd.ReadMoreEventLog_Small = False
                            RaiseEvent ReadMoreOverEvent_Small()
                        Else
                            WorkNum = 0
                            NorleNix.Common.ComCmd.ReadMoreEventLog_Small = False
                            NorleNix.Common.ProgressBar.Visible = False
                            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.读历史记录失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                            Exit Sub
                        End If
                    Else

                    End If
                Else

                End If

            ' Extended log clear step. The level check applies only on build 11 and later, since
            ' that test is part of the same condition.
            Case 11
                If NorleNix.Common.MainConn Or NorleNix.Common.UsbConn = &H1 Or NorleNix.Common.UsbConn = &H3 Then
                    If NorleNix.Common.ComCmd.ClrMoreEventLog = False Then Exit Sub
                    If Not UserQX = 1 And Not UserQX = 2 And Not UserQX = 9 And MainBuild >= 11 Then
                        MsgBox(Info(ParaSet_HPM6_PPU.info_Text.没有权限), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                        NorleNix.Common.ComCmd.ClrMoreEventLog = False
                        Exit Sub
                    End If
                    If ClearMoreEvent() = False Then
                        MsgBox(Info(ParaSet_HPM6_PPU.info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                        NorleNix.Common.ComCmd.ClrEventLog = False
                    Else
                        MsgBox(Info(ParaSet_HPM6_PPU.info_Text.清除历史记录成功), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                    End If
                    NorleNix.Common.ComCmd.ClrMoreEventLog = False
                End If
            ' Text read step, done only over the display link; on other links the request is just
            ' dropped. A failed read keeps ReadUnicode set and resets, and the reset step sets it
            ' again anyway.
            Case 12
                If NorleNix.Common.ComCmd.ReadUnicode = False Then Exit Sub
                If NorleNix.Common.ShowConn Or NorleNix.Common.UsbConn = &H2 Or NorleNix.Common.UsbConn = &H4 Then
                    If ReadAllUnicode() = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    NorleNix.Common.ComCmd.ReadUnicode = False
                Else
                    NorleNix.Common.ComCmd.ReadUnicode = False
                End If
            ' Text write step: WriteZiKu runs only over the display link. On any other link the
            ' request is dropped with a failure message.
            Case 13
                If NorleNix.Common.ComCmd.WriteLangString = False Then Exit Sub
                If NorleNix.Common.ShowConn Or NorleNix.Common.UsbConn = &H2 Or NorleNix.Common.UsbConn = &H4 Then
                    NorleNix.Common.ProgressBar.Value = 0
                    NorleNix.Common.ProgressBar.Visible = True
                    If WriteZiKu() = False Then
                        WorkNum = 0
                        NorleNix.Common.ComCmd.WriteLangString = False
                        NorleNix.Common.ProgressBar.Visible = False
                        MsgBox(Info(ParaSet_HPM6_PPU.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                        Exit Sub
                    End If
                    NorleNix.Common.ComCmd.WriteLangString = False
                    NorleNix.Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_HPM6_PPU.info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                Else
                    NorleNix.Common.ComCmd.WriteLangString = False
                    MsgBox(Info(ParaSet_HPM6_PPU.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                End If
            ' Compare step: runs each block through ReadModConfig and sums getCompare over them. A
            ' total of 0 shows OK; anything else opens Dialog1 without waiting for it.
            Case 14
                If NorleNix.Common.ComCmd.CompareConfig = False Then Exit Sub
                fr.Enabled = False
                fr.Enabled = True
                Dim ComparedData As Integer = 0
                Dim BigconfigBuf As New List(Of BigConfig)
                ' The three shared value lists are emptied first, so the comparison starts from
                ' nothing.
                NorleNix.Common.AddrValue.Clear()
                NorleNix.Common.PCValue.Clear()
                NorleNix.Common.CtrlValue.Clear()
                ' Needs at least one link: MainConn, ShowConn or any nonzero UsbConn. Otherwise
                ' the request is cleared and polling resumes.
                If NorleNix.Common.MainConn Or NorleNix.Common.ShowConn Or NorleNix.Common.UsbConn > 0 Then
                    ' The main-board comparison leaves out block 2700 and blocks 9500 and 2900.
                    ' Blocks 5000 and 5500 are read but not added to the sum. Block 2700 is
                    ' compared over the display link below.
                    If NorleNix.Common.MainConn Or NorleNix.Common.UsbConn = &H1 Or NorleNix.Common.UsbConn = &H3 Then
                        If ReadModConfig(BigConfig_1000, 1, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_1150, 2, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_1350, 3, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_1600, 4, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_1650, 5, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_1800, 6, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_1950, 7, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_2050, 8, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_2100, 9, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_2200, 10, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_2400, 11, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_2600, 12, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_3000, 14, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_4000, 15, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_4100, 16, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_4200, 17, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_4300, 18, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_4600, 21, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_4680, 22, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_4800, 23, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_5000, 24, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_5500, 25, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_10000, 27, False) = False Then Exit Sub
                        If ReadModConfig(BigConfig_20000, 30, False) = False Then Exit Sub
                        BigconfigBuf.Add(BigConfig_1000)
                        BigconfigBuf.Add(BigConfig_1150)
                        BigconfigBuf.Add(BigConfig_1350)
                        BigconfigBuf.Add(BigConfig_1600)
                        BigconfigBuf.Add(BigConfig_1650)
                        BigconfigBuf.Add(BigConfig_1800)
                        BigconfigBuf.Add(BigConfig_1950)
                        BigconfigBuf.Add(BigConfig_2050)
                        BigconfigBuf.Add(BigConfig_2100)
                        BigconfigBuf.Add(BigConfig_2200)
                        BigconfigBuf.Add(BigConfig_2400)
                        BigconfigBuf.Add(BigConfig_2600)
                        BigconfigBuf.Add(BigConfig_3000)
                        BigconfigBuf.Add(BigConfig_4000)
                        BigconfigBuf.Add(BigConfig_4100)
                        BigconfigBuf.Add(BigConfig_4200)
                        BigconfigBuf.Add(BigConfig_4300)
                        BigconfigBuf.Add(BigConfig_4600)
                        BigconfigBuf.Add(BigConfig_4680)
                        BigconfigBuf.Add(BigConfig_4800)
                        BigconfigBuf.Add(BigConfig_10000)
                        BigconfigBuf.Add(BigConfig_20000)
                        ' Each block adds its getCompare count and moves the bar by 2, so the 22
                        ' listed blocks add 44 before the bar is set to 100.
                        For i As Integer = 0 To BigconfigBuf.Count - 1
                            Dim compareData As Integer = BigconfigBuf(i).getCompare
                            ComparedData += compareData
                            NorleNix.Common.ProgressBar.Value += 2
                        Next
                    End If
                    If NorleNix.Common.ShowConn Or NorleNix.Common.UsbConn = &H2 Or NorleNix.Common.UsbConn = &H4 Then
                        If ReadModConfig(BigConfig_2700, 35, True) = False Then Exit Sub
                        ComparedData += BigConfig_2700.getCompare
                    End If
                    NorleNix.Common.ProgressBar.Value = 100
                    NorleNix.Common.ComCmd.CompareConfig = False
                    NorleNix.Common.ProgressBar.Visible = False
                    NorleNix.Common.ProgressBar.Value = 0
                    If ComparedData = 0 Then
                        MsgBox("OK", MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                    Else
                        Dialog1.Show()
                    End If
                    ' Either way the step ends by storing 1, so the next call polls.
                    WorkNum = 1
                Else
                    NorleNix.Common.ComCmd.CompareConfig = False
                    NorleNix.Common.ProgressBar.Visible = False
                    NorleNix.Common.ProgressBar.Value = 0
                    WorkNum = 1
                End If
            ' Any other value, such as 15 after the walk passes step 14, stores 1 so the next call
            ' polls again.
            Case Else
                WorkNum = 1
        End Select


    End Sub

    ''' <summary>
    ''' Reads the 270-word live block at Addr_Monitor into RealTimeData. It stores 0 in WorkNum
    ''' itself on failure, so callers only need to leave the step. RealTimeData must already hold
    ''' 270 entries, as the reset step sizes it.
    ''' </summary>
    Private Function ReadMonitorData() As Boolean
        '增加读实时数据   20160427
        If ReadWriteData(ModAddr, &H3, Addr_Monitor, 270, Nothing, -1, -1) = False Then
            WorkNum = 0
            Return False
        Else
            ' Copies InData positions 0 to 269, matching the requested count.
            For i As Integer = 0 To 269
                RealTimeData(i) = InData(i)
            Next
        End If
        Return True
    End Function

    ''' <summary>
    ''' Same pattern for the 200-word alarm block at Addr_Monitor_Alarm, copied into RealAlarmData.
    ''' A failure stores 0 in WorkNum and returns False.
    ''' </summary>
    Private Function ReadMonitorAlarmData() As Boolean
        '增加读实时数据   20160427
        If ReadWriteData(ModAddr, &H3, Addr_Monitor_Alarm, 200, Nothing, -1, -1) = False Then
            WorkNum = 0
            Return False
        Else
            For i As Integer = 0 To 199
                RealAlarmData(i) = InData(i)
            Next
        End If
        Return True
    End Function

End Module
