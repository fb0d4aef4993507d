' Runs a step machine that drives communication with a device over a main link (MainConn, or
' UsbConn 1 or 3) and a display link (ShowConn, or UsbConn 2 or 4). Each call to Main_BigCycle
' adds one to the shared WorkNum, lets the command flags in Common.ComCmd override the result, and
' runs the one matching Case. Step 2 is the routine poll: it reads build numbers, real-time words,
' alarm state and any monitor blocks asked for. The other steps each carry out one command: remote
' control, configuration read, write or compare, event logs, calibration writes, or text and font
' transfers. A failing step sets WorkNum to 0, so the next call lands on step 1, which clears most
' command flags and sets ReadUnicode again.
Imports NorleNix

Module WorkMain_HPM6
    ''' <summary>
    ''' Raised only by step 10, after ReadMoreEventlog_Small succeeds. The _Big read and the other
    ''' log reads show a message box at that point instead.
    ''' </summary>
    Public Event ReadMoreOverEvent_Small()
    ''' <summary>
    ''' Set True by the first poll made while ComCmd_Loc.EditPLC is on and neither RConfig nor
    ''' WConfig is set; later polls then stop before reading anything. In this file it is cleared by
    ''' step 1's reset branch and by any step 2 that runs without the main-link condition.
    ''' </summary>
    Public ReadOneMonitor As Boolean = False

    ''' <summary>
    ''' Runs one step per call and needs to be called again and again. On an idle link a call moves
    ''' WorkNum from 1 to 2, polls in Case 2, and, with no command flag set, leaves WorkNum at 1, so
    ''' every idle call polls once. A command step that returns without touching WorkNum lets the
    ''' following calls walk through the next cases. Each of those exits at once on its own flag
    ''' check, until Case Else sets 1 again.
    ''' </summary>
    Public Sub Main_BigCycle()
        ' When WorkNum was 0 (the value failures leave), the increment gives 1. The check below
        ' then skips the command chain, so the reset in Case 1 always runs first.
        WorkNum += 1
        ' The first flag that matches wins the chain. For example, with WriteJZData > 0 and
        ' RConfig both set, the call goes to step 9, and RConfig waits for a later call. If no
        ' flag matches, the incremented value stands. ReadUnicode is only chosen here with
        ' ShowConn or UsbConn = 2; otherwise it is cleared when stepping reaches Case 12.
        If WorkNum <> 1 Then
            If Common.ComCmd.WriteJZData > 0 Then
                WorkNum = 9
            ElseIf Common.ComCmd.RConfig Then
                WorkNum = 5
            ElseIf Common.ComCmd.WConfig Then
                WorkNum = 6
            ElseIf Common.ComCmd.ReadUnicode And (Common.ShowConn Or Common.UsbConn = 2) Then
                WorkNum = 12
            ElseIf Common.ComCmd.ReadPassword Then
                WorkNum = 15
            ElseIf Common.ComCmd.RemoteControl <> Enum_RemoteControl.NoControl Then
                WorkNum = 4
            ElseIf Common.ComCmd.RModeConfig Then
                WorkNum = 3
            ElseIf Common.ComCmd.ReadEventLog Then
                WorkNum = 7
            ElseIf Common.ComCmd.ClrEventLog Then
                WorkNum = 8
            ElseIf Common.ComCmd.ReadMoreEventLog_Big Or Common.ComCmd.ReadMoreEventLog_Small Then
                WorkNum = 10
            ElseIf Common.ComCmd.ClrMoreEventLog Then
                WorkNum = 11
            ElseIf Common.ComCmd.WriteLangString Then
                WorkNum = 13
            ElseIf Common.ComCmd.CompareConfig Then
                WorkNum = 14
            ElseIf Common.ComCmd.ReadPLCDebugData Then
                WorkNum = 2
            End If
        End If

        ' The steps are numbered as the chain above picks them. The dispatch at the end of Case 2
        ' writes each target minus one, because the next call adds one before it selects.
        Select Case WorkNum
            Case 1
                ' Reset step, reached only after WorkNum was 0. It drops pending commands and
                ' hides the progress bar. It also clears the alarm type until the next poll reads
                ' word 0 again.
                Common.ComCmd.RData = 0
                Common.ComCmd.RLCDDisPlay = True
                Common.ComCmd.RModeConfig = False
                Common.ComCmd.WriteJZData = 0
                Common.ComCmd.RemoteControl = Enum_RemoteControl.NoControl
                Common.ComCmd.ReadEventLog = False
                Common.ComCmd.ClrEventLog = False
                Common.ComCmd.WriteLangString = False
                Common.ComCmd.ReadSyncConfig = False
                Common.ComCmd.ReadMoreEventLog_Big = False
                Common.ComCmd.ReadMoreEventLog_Small = False
                Common.ComCmd.ClrMoreEventLog = False
                Common.ComCmd.WritePLC = False
                Common.ComCmd.WriteMAC = False
                ' ReadUnicode is set rather than cleared. After every reset with a display link,
                ' the chain therefore sends a later call to step 12 to read the display text
                ' again.
                Common.ComCmd.ReadUnicode = True
                Common.ComCmd.WritePicture = False
                Common.AlarmType = Common._AlarmType.无报警
                Common.ProgressBar.Visible = False
                Common.ProgressBar.Value = 0
                ' Com_Refresh is raised only when no communication error is flagged.
                If Not Common.Com_Err Then
                    Common.Com_Refresh = True
                End If
                ComCmd_Loc.ReadExpConfig = False
                ComCmd_Loc.RestoreCharacterDB = False
                ComCmd_Loc.RestoreStandardCharDB = False

                ' Resizes RealTimeData to 318 elements (0 to 317) and drops the previous values.
                ' This matches the 318-word copy made by ReadMonitorData.
                ReDim Define_HPM6.RealTimeData(317)
                ' RConfig is the one command that survives a reset. WorkNum = 4 makes the next
                ' call land on step 5 (the chain would pick 5 too), so a configuration read that
                ' failed starts again, with the bar shown at 10.
                If Common.ComCmd.RConfig Then
                    Common.ProgressBar.Visible = True
                    Common.ProgressBar.Value = 10
                    WorkNum = 4
                Else
                    Common.ComCmd.RConfig = False
                    Common.ComCmd.WConfig = False
                    Common.ComCmd.BuildMain = False
                    Common.ComCmd.BuildShow = False
                    ReadOneMonitor = False
                End If

            Case 2
                ' With a display link, each poll reads the BigConfig_2700 block from the display
                ' side (True argument), whether or not a main link exists.
                If Common.ShowConn Or Common.UsbConn = 2 Or Common.UsbConn = 4 Then
                    If Not BigConfig_2700.ReadModValue(True) Then
                    End If
                End If
                If Common.MainConn Or Common.UsbConn = 1 Or Common.UsbConn = 3 Then
                    Dim readLen As UShort
                    If Common.ComCmd.ReadPLCDebugData Then
                        ' The debug length depends on MainBuild as read by an earlier poll, since
                        ' this poll's build read comes further down. Before any read, MainBuild is
                        ' -1 (the value step 5 tests for), so 143 words are read.
                        If MainBuild >= HPM6.Enum_Build.Main_6 Then
                            readLen = 283
                        Else
                            readLen = 143
                        End If
                        ' ReadWriteData leaves the registers it read in InData. Each read below
                        ' copies them out at once, because the next request reuses InData.
                        If Not ReadWriteData(Common.ModAddr, PDU_Read, 6100, readLen, Nothing, -1, -1) Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        For i As Integer = 0 To readLen - 1
                            PLC_Debug_Data(i) = InData(i)
                        Next
                    End If
                    ' While a PLC program is being edited and no configuration transfer is
                    ' pending, only the first poll reads data. Later polls return here and leave
                    ' WorkNum at 2, so calls walk through the steps back to 1.
                    If ComCmd_Loc.EditPLC And Not Common.ComCmd.RConfig And Not Common.ComCmd.WConfig Then
                        If Not ReadOneMonitor Then
                            ReadOneMonitor = True
                        Else
                            Exit Sub
                        End If
                    End If
                    ' The three words are copied in order into MainBuild, MainBuild2PC and
                    ' ShowBuild2PC. MainBuild sets the read lengths and the Main_6 and Main_7
                    ' checks used by every step.
                    If Not ReadWriteData(Common.ModAddr, PDU_Read, Addr_MainBuildAdd, 3, Nothing, -1, -1) Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    MainBuild = InData(0)
                    MainBuild2PC = InData(1)
                    ShowBuild2PC = InData(2)
                    ' A 5 ms pause separates the build read from the next request on the same
                    ' link.
                    Threading.Thread.Sleep(5)
                    ' Builds from Main_6 upward get 162 real-time words; older builds get 159.
                    If MainBuild >= HPM6.Enum_Build.Main_6 Then
                        readLen = 162
                    Else
                        readLen = 159
                    End If
                    If Not ReadWriteData(Common.ModAddr, PDU_Read, 0, readLen, Nothing, -1, -1) Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    For i As Integer = 0 To readLen - 1
                        RealTimeByteData(i) = InData(i)
                    Next
                    ' Bits 9 to 15 of word 0 are tested in this order, and the first set bit
                    ' decides. With bits 10 and 13 both set the result is 跳闸报警; with none
                    ' set it is 无报警.
                    If SharedFun.BitUshortN(RealTimeByteData(0), 9) Then
                        Common.AlarmType = Common._AlarmType.跳闸停机报警
                    ElseIf SharedFun.BitUshortN(RealTimeByteData(0), 10) Then
                        Common.AlarmType = Common._AlarmType.跳闸报警
                    ElseIf SharedFun.BitUshortN(RealTimeByteData(0), 11) Then
                        Common.AlarmType = Common._AlarmType.安全跳闸停机报警
                    ElseIf SharedFun.BitUshortN(RealTimeByteData(0), 12) Then
                        Common.AlarmType = Common._AlarmType.安全跳闸报警
                    ElseIf SharedFun.BitUshortN(RealTimeByteData(0), 13) Then
                        Common.AlarmType = Common._AlarmType.闭锁
                    ElseIf SharedFun.BitUshortN(RealTimeByteData(0), 14) Then
                        Common.AlarmType = Common._AlarmType.警告
                    ElseIf SharedFun.BitUshortN(RealTimeByteData(0), 15) Then
                        Common.AlarmType = Common._AlarmType.指示
                    Else
                        Common.AlarmType = Common._AlarmType.无报警
                    End If
                    ' ReadMonitorAlong reads only the 318-word monitor block and then leaves with
                    ' WorkNum = 1. This skips the other blocks and the command dispatch at the
                    ' end. A pending command is still picked up, because the next call's chain
                    ' runs after the increment to 2.
                    If Common.ComCmd.ReadMonitorAlong Then
                        If Not ReadMonitorData() Then Exit Sub
                        WorkNum = 1
                        Exit Sub
                    End If
                    ' A sync read refreshes the monitor block and the 2200, 2400 and 9500
                    ' configuration blocks.
                    If Common.ComCmd.ReadSyncConfig Then
                        If Not ReadMonitorData() Then Exit Sub
                        If Not BigConfig_2200.ReadModValue(False) Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        If Not BigConfig_2400.ReadModValue(False) Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        If Not BigConfig_9500.ReadModValue(False) Then
                            WorkNum = 0
                            Exit Sub
                        End If
                    End If
                    ' When any block read fails, the step sets WorkNum to 0 and returns. The rest
                    ' of the pass is skipped and the next call resets. ReadMonitorData and
                    ' ReadMonitorAlarmData set WorkNum themselves, so only Exit Sub follows them.
                    If Common.ComCmd.ReadMonitorData Then
                        If Not ReadMonitorData() Then Exit Sub
                        If Not ReadMonitorAlarmData() Then Exit Sub
                        If Not BigConfig_1150.ReadModValue(False) Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        If Not BigConfig_1650.ReadModValue(False) Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        If Not BigConfig_2200.ReadModValue(False) Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        If Not BigConfig_2400.ReadModValue(False) Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        ' The string blocks are read only when ReadMonitorString is also set. The
                        ' 9300 and 9400 blocks are added only from Main_6 upward.
                        If Common.ComCmd.ReadMonitorString Then
                            If Not BigConfig_1800.ReadModValue(False) Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            If Not BigConfig_1950.ReadModValue(False) Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            If Not BigConfig_4000.ReadModValue(False) Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            If Not BigConfig_4100.ReadModValue(False) Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            If Not BigConfig_4200.ReadModValue(False) Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            If Not BigConfig_4300.ReadModValue(False) Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            If Not BigConfig_10000.ReadModValue(False) Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            If Not BigConfig_20000.ReadModValue(False) Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            If MainBuild >= HPM6.Enum_Build.Main_6 Then
                                If Not BigConfig_9300.ReadModValue(False) Then
                                    WorkNum = 0
                                    Exit Sub
                                End If
                                If Not BigConfig_9400.ReadModValue(False) Then
                                    WorkNum = 0
                                    Exit Sub
                                End If
                            End If
                        End If
                    End If
                    If Common.ComCmd.ReadXBData Then
                        If Not ReadMonitorData() Then Exit Sub
                        ' Reads 708 words from Addr_Config_XieBo into RealXBData in one request,
                        ' elements 0 to 707.
                        If Not ReadWriteData(Common.ModAddr, PDU_Read, Addr_Config_XieBo, 708, Nothing, -1, -1) Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        For i As Integer = 0 To 707
                            RealXBData(i) = InData(i)
                        Next
                    End If
                    ' Word Addr_Monitor_DUOJI holds a record count N, and the N records of 15
                    ' words each follow it. For example, N = 2 reads 30 words from
                    ' Addr_Monitor_DUOJI + 1 and builds two DATARecord entries from words 0 and
                    ' 15.
                    If Common.ComCmd.ReadMonitorDUOJI Then
                        If Not BigConfig_2400.ReadModValue(False) Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        If Not ReadWriteData(Common.ModAddr, PDU_Read, Addr_Monitor_DUOJI, 1, Nothing, -1, -1) Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        If InData(0) > 0 Then
                            ' CanRead stays False while RealDJData and DATARecord are resized and
                            ' filled, and goes back to True only after both are complete. A failed
                            ' read leaves it False.
                            CanRead = False
                            ReDim RealDJData(InData(0) * 15 - 1)
                            ReDim DATARecord(InData(0) - 1)
                            If Not ReadWriteData(Common.ModAddr, PDU_Read, Addr_Monitor_DUOJI + 1, InData(0) * 15, Nothing, -1, -1) Then
                                WorkNum = 0
                                Exit Sub
                            End If
                            For i As Integer = 0 To DATARecord.Length * 15 - 1
                                RealDJData(i) = InData(i)
                            Next
                            Dim recIndex As Integer = 0
                            ' From each record's first word, the low byte becomes DATAID and the
                            ' high byte PRIORITY; &H0305 gives "5" and "3". Word 1 is DATASTATE.
                            ' Words 2 to 7 are combined in pairs by CU16toInt32 into DATAYG,
                            ' DATAWG and DATAVOLT, and word 8 is DATAFRE. Words 9 to 14 are not
                            ' decoded here.
                            For i As Integer = 0 To RealDJData.Length - 1 Step 15
                                DATARecord(recIndex).DATAID = CStr(RealDJData(i) Mod 256)
                                DATARecord(recIndex).PRIORITY = CStr(RealDJData(i) >> 8)
                                DATARecord(recIndex).DATASTATE = CStr(RealDJData(i + 1))
                                DATARecord(recIndex).DATAYG = SharedFun.CU16toInt32(RealDJData(i + 3), RealDJData(i + 2), False)
                                DATARecord(recIndex).DATAWG = SharedFun.CU16toInt32(RealDJData(i + 5), RealDJData(i + 4), False)
                                DATARecord(recIndex).DATAVOLT = SharedFun.CU16toInt32(RealDJData(i + 7), RealDJData(i + 6), False)
                                DATARecord(recIndex).DATAFRE = CStr(RealDJData(i + 8))
                                recIndex += 1
                            Next
                            CanRead = True
                        Else
                            ' ReDim to -1 leaves both arrays empty, so a count of 0 yields zero
                            ' records, not stale ones.
                            ReDim RealDJData(-1)
                            ReDim DATARecord(-1)
                        End If
                    End If
                    ' A JZ read refreshes the monitor block and blocks 1650, 2050 and 2700. It
                    ' then copies 53 words from Addr_Config_Adjust into JZSJData.
                    If Common.ComCmd.ReadJZData Then
                        If Not ReadMonitorData() Then Exit Sub
                        If Not BigConfig_1650.ReadModValue(False) Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        If Not BigConfig_2050.ReadModValue(False) Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        If Not BigConfig_2700.ReadModValue(False) Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        If Not ReadWriteData(Common.ModAddr, PDU_Read, Addr_Config_Adjust, 53, Nothing, -1, -1) Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        For i As Integer = 0 To 52
                            JZSJData(i) = InData(i)
                        Next
                    End If
                Else
                    ' With no main-link condition, the edit-mode limit is cleared, so the next
                    ' main-link poll reads once more.
                    ReadOneMonitor = False
                End If
                ' Each value here is one below its step: RConfig gives 4, and the next call adds
                ' one to reach step 5. The chain at the top still reapplies its own order. With
                ' nothing pending, 1 leads to another poll on the next call.
                If Common.ComCmd.RModeConfig Then
                    WorkNum = 2
                ElseIf Common.ComCmd.RemoteControl <> Enum_RemoteControl.NoControl Then
                    WorkNum = 3
                ElseIf Common.ComCmd.RConfig Then
                    WorkNum = 4
                ElseIf Common.ComCmd.WConfig Then
                    WorkNum = 5
                ElseIf Common.ComCmd.ReadEventLog Then
                    WorkNum = 6
                ElseIf Common.ComCmd.ClrEventLog Then
                    WorkNum = 7
                ElseIf Common.ComCmd.WriteJZData > 0 Then
                    WorkNum = 8
                ElseIf Common.ComCmd.ReadMoreEventLog_Big Or Common.ComCmd.ReadMoreEventLog_Small Then
                    WorkNum = 9
                ElseIf Common.ComCmd.ClrMoreEventLog Then
                    WorkNum = 10
                ElseIf Common.ComCmd.ReadUnicode Then
                    WorkNum = 11
                ElseIf Common.ComCmd.WriteLangString Then
                    WorkNum = 12
                ElseIf Common.ComCmd.CompareConfig Then
                    WorkNum = 13
                Else
                    WorkNum = 1
                End If

            Case 3
                ' Step 3 only clears RModeConfig. WorkNum stays at 3, so the next call steps past
                ' the later cases.
                If Not Common.ComCmd.RModeConfig Then Exit Sub
                Common.ComCmd.RModeConfig = False

            Case 4
                '远程控制
                If Common.MainConn Or Common.UsbConn = 1 Or Common.UsbConn = 3 Then
                    If Common.ComCmd.RemoteControl = Enum_RemoteControl.NoControl Then Exit Sub
                    ' From Main_7 upward, only UserQX 2 or 9 may send the command. Any other user
                    ' gets a permission message, and the command is dropped.
                    If MainBuild >= HPM6.Enum_Build.Main_7 Then
                        If Common.UserQX <> 2 Then
                            If Common.UserQX <> 9 Then
                                RemoteContorlFlag = 1
                                Common.ComCmd.RemoteControl = Enum_RemoteControl.NoControl
                                WorkNum = 1
                                MsgBox(Info(info_Text.没有权限), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                                Exit Sub
                            End If
                        End If
                        Dim dbtime = Now
                        ' ReadModulePassword results: 0 shows a communication-failure message, 2
                        ' shows a permission message, and 3 drops the command silently with
                        ' WorkNum left at 4. Any other value goes on to the write.
                        Dim bright = ReadModulePassword()
                        Select Case bright
                            Case 0
                                RemoteContorlFlag = 1
                                Common.ComCmd.RemoteControl = Enum_RemoteControl.NoControl
                                WorkNum = 1
                                MsgBox(Info(info_Text.通讯失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                                Exit Sub
                            Case 2
                                RemoteContorlFlag = 1
                                Common.ComCmd.RemoteControl = Enum_RemoteControl.NoControl
                                WorkNum = 1
                                MsgBox(Info(info_Text.没有权限), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                                Exit Sub
                            Case 3
                                RemoteContorlFlag = 1
                                Common.ComCmd.RemoteControl = Enum_RemoteControl.NoControl
                                Exit Sub
                        End Select
                        Dim endTime = Now
                        ' The password check can block. When it took 10 s or more, the TCP link (if
                        ' one is used) is reopened before the write.
                        Dim dtime = endTime.Subtract(dbtime)
                        If dtime.TotalSeconds >= 10 AndAlso Common.TCPClient IsNot Nothing Then
                            Common.TCPClient.DisConnect()
                            Common.TCPClient.Connect()
                            Threading.Thread.Sleep(100)
                        End If
                        Common.LostOperateTime = Date.Now
                    End If
                    ' The write goes to address RemoteControl - 1; an enum value of 3, for
                    ' example, targets address 2. The value sent is 0 while RemoteContorlFlag is
                    ' 0, and &HFF00 otherwise. This file only ever sets the flag to 1.
                    If RemoteContorlFlag = 0 Then
                        If Not ReadWriteData(Common.ModAddr, PDU_Write_Single, CULng(Common.ComCmd.RemoteControl - 1), 0, Nothing, -1, -1) Then
                            WorkNum = 0
                            Common.ComCmd.RemoteControl = Enum_RemoteControl.NoControl
                            Exit Sub
                        End If
                    Else
                        If Not ReadWriteData(Common.ModAddr, PDU_Write_Single, CULng(Common.ComCmd.RemoteControl - 1), &HFF00, Nothing, -1, -1) Then
                            WorkNum = 0
                            Common.ComCmd.RemoteControl = Enum_RemoteControl.NoControl
                            Exit Sub
                        End If
                    End If
                    RemoteContorlFlag = 1
                    Common.ComCmd.RemoteControl = Enum_RemoteControl.NoControl
                    WorkNum = 1
                End If

            Case 5
                '读取配置
                If Not Common.ComCmd.RConfig Then Exit Sub
                If Common.MainConn Or Common.UsbConn = 1 Or Common.UsbConn = 3 Then
                    ' MainBuild = -1 means the build has not been read yet. It is fetched first
                    ' because the Main_6 and Main_7 checks below depend on it.
                    If MainBuild = -1 Then
                        If Not ReadWriteData(Common.ModAddr, PDU_Read, Addr_MainBuildAdd, 3, Nothing, -1, -1) Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        MainBuild = InData(0)
                        MainBuild2PC = InData(1)
                        ShowBuild2PC = InData(2)
                        Threading.Thread.Sleep(5)
                    End If
                    ' Blocks are read in a fixed order with a rising numeric argument. The first
                    ' ReadConfig that returns False ends the step at once, skipping the later
                    ' blocks and the completion message.
                    If Not ReadConfig(BigConfig_1000, 4, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_1150, 8, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_1350, 12, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_1600, 16, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_1650, 20, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_1800, 24, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_1950, 28, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_2050, 32, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_2100, 36, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_2200, 40, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_2400, 44, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_2600, 48, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_2700, 52, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_3000, 56, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_4000, 57, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_4100, 58, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_4200, 59, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_4300, 60, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_4600, 66, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_4680, 68, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_4800, 70, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_5000, 74, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_5500, 78, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_10000, 88, False) Then Exit Sub
                    If Not ReadConfig(BigConfig_20000, 90, False) Then Exit Sub
                    ' Blocks 9300 and 9400 exist from Main_6 upward, and 9500 and 2900 from Main_7
                    ' upward. Both of the last two are passed 96.
                    If MainBuild >= HPM6.Enum_Build.Main_6 Then
                        If Not ReadConfig(BigConfig_9300, 92, False) Then Exit Sub
                        If Not ReadConfig(BigConfig_9400, 94, False) Then Exit Sub
                    End If
                    If MainBuild >= HPM6.Enum_Build.Main_7 Then
                        If Not ReadConfig(BigConfig_9500, 96, False) Then Exit Sub
                        If Not ReadConfig(Bigconfig_2900, 96, False) Then Exit Sub
                    End If
                    ' A PLC read failure clears RConfig as well as setting WorkNum to 0. Without
                    ' that, step 1 would see RConfig still set and start the read again.
                    If Not ReadPLCData() Then
                        WorkNum = 0
                        Common.ComCmd.RConfig = False
                        Common.ProgressBar.Visible = False
                        MsgBox(Info(info_Text.PLC读取失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                        Exit Sub
                    End If
                End If
                ' The display side contributes only block 2700, read with the True argument.
                If Common.ShowConn Or Common.UsbConn = 2 Or Common.UsbConn = 4 Then
                    If Not ReadConfig(BigConfig_2700, 99, True) Then Exit Sub
                End If

                ' Every sixth entry of a block feeds selectindex. Slots 0 to 19 come from
                ' BigConfig_1800 entries 0, 6, ..., 114, and slots 20 to 35 and 36 to 51 from
                ' BigConfig_4000 and BigConfig_4100. Slot 23, for example, takes BigConfig_4000
                ' entry (23 - 20) * 6 = 18.
                For i As Integer = 0 To 19
                    selectindex(i) = BigConfig_1800.ConfigList(0 + i * 6).IndataValue
                Next
                For i As Integer = 20 To 35
                    selectindex(i) = BigConfig_4000.ConfigList(0 + (i - 20) * 6).IndataValue
                Next
                For i As Integer = 36 To 51
                    selectindex(i) = BigConfig_4100.ConfigList(0 + (i - 36) * 6).IndataValue
                Next
                ' CustomBusList takes the first 100 entries of BigConfig_4800 one to one.
                For i As Integer = 0 To 99
                    Common.CustomBusList(i) = BigConfig_4800.ConfigList(i).IndataValue
                Next

                Common.ProgressBar.Value = 100
                Common.ProgressBar.Visible = False
                Common.ProgressBar.Value = 0
                Common.ProgressBarFont.Visible = False
                Common.ProgressBarFont.Value = 0
                Common.ComCmd.RConfig = False
                ' fr.Enabled is switched off and on while ReadValueFlag is True. Any handler that
                ' runs during that switch therefore sees the flag set; the flag is cleared right
                ' after.
                ReadValueFlag = True
                Common.fr.Enabled = False
                Common.fr.Enabled = True
                ReadValueFlag = False
                MsgBox(Info(info_Text.读取配置完成), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))

            Case 6
                '写模块配置
                If Not Common.ComCmd.WConfig Then Exit Sub
                ' Unlike step 5, the fr.Enabled switch here runs with ReadValueFlag False.
                ReadValueFlag = False
                Common.fr.Enabled = False
                Common.fr.Enabled = True
                ' bFlag records that the compare dialog was already shown on the main-link path.
                ' The display-link path below then does not show it a second time.
                Dim bFlag = False
                If Common.MainConn Or Common.UsbConn = 1 Or Common.UsbConn = 3 Then
                    ' startTime is taken before the password check and the dialog, so time the
                    ' user spends in them counts toward the 10 s reconnect test.
                    Dim startTime = Now
                    If MainBuild >= HPM6.Enum_Build.Main_7 Then
                        Dim bright = ReadModulePassword()
                        ' On result 0 a failure message is shown and WorkNum goes to 1. Results 2
                        ' and 3 end the write silently, with WorkNum left at 6.
                        Select Case bright
                            Case 0
                                Common.ComCmd.WConfig = False
                                Common.ProgressBar.Visible = False
                                Common.ProgressBar.Value = 0
                                Common.BtnCancel.Visible = False
                                WorkNum = 1
                                MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                                Exit Sub
                            Case 2
                                Common.ComCmd.WConfig = False
                                Common.ProgressBar.Visible = False
                                Common.ProgressBar.Value = 0
                                Common.BtnCancel.Visible = False
                                Exit Sub
                            Case 3
                                Common.ComCmd.WConfig = False
                                Common.ProgressBar.Visible = False
                                Common.ProgressBar.Value = 0
                                Common.BtnCancel.Visible = False
                                Exit Sub
                        End Select
                        Common.LostOperateTime = Date.Now
                    End If
                    Dim frm1 As New FrmCompareDialog
                    bFlag = True
                    ' Only DialogResult.OK goes on to the transfer; any other result closes the
                    ' command and returns WorkNum to 1.
                    If frm1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Else
                        Common.ProgressBar.Visible = False
                        Common.ProgressBar.Value = 0
                        Common.ComCmd.WConfig = False
                        Common.BtnCancel.Visible = False
                        WorkNum = 1
                        Exit Sub
                    End If
                    ' When the wait since startTime reached 10 s, the TCP link is reopened before
                    ' writing. Any exception from that is swallowed, and the step goes on to the
                    ' transfer.
                    Try
                        If Not Common.TCPClient Is Nothing Then
                            Dim endTime = Now
                            Dim dtime = endTime.Subtract(startTime)
                            If dtime.TotalSeconds >= 10 Then
                                Common.TCPClient.DisConnect()
                                Common.TCPClient.Connect()
                                Threading.Thread.Sleep(100)
                            End If
                        End If
                    Catch ex As Exception

                    End Try

                    Common.ProgressBar.Visible = True
                    Common.ProgressBar.Value = 1
                    Common.BtnCancel.Visible = True
                    ' Each block is read back through ReadModConfig before any write starts. A
                    ' False result ends the step with nothing written.
                    If Not ReadModConfig(BigConfig_1000, 1, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_1150, 2, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_1350, 3, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_1600, 4, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_1650, 5, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_1800, 6, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_1950, 7, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_2050, 8, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_2100, 9, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_2200, 10, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_2400, 11, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_2600, 12, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_2700, 13, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_3000, 14, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_4000, 15, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_4100, 16, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_4200, 17, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_4300, 18, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_4600, 21, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_4680, 22, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_4800, 23, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_5000, 24, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_5500, 25, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_10000, 26, False) Then Exit Sub
                    If Not ReadModConfig(BigConfig_20000, 27, False) Then Exit Sub
                    If MainBuild >= HPM6.Enum_Build.Main_6 Then
                        If Not ReadModConfig(BigConfig_9300, 28, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_9400, 29, False) Then Exit Sub
                    End If
                    If MainBuild >= HPM6.Enum_Build.Main_7 Then
                        If Not ReadModConfig(BigConfig_9500, 29, False) Then Exit Sub
                        If Not ReadModConfig(Bigconfig_2900, 29, False) Then Exit Sub
                    End If
                End If

                If Common.ShowConn Or Common.UsbConn = 2 Or Common.UsbConn = 4 Then
                    Dim frm2 As New FrmCompareDialog
                    If Not bFlag Then
                        If frm2.ShowDialog = Windows.Forms.DialogResult.OK Then
                            If Not ReadModConfig(BigConfig_2700, 30, True) Then Exit Sub
                        Else
                            Common.ProgressBar.Visible = False
                            Common.ProgressBar.Value = 0
                            Common.ComCmd.WConfig = False
                            Common.BtnCancel.Visible = False
                            WorkNum = 1
                            Exit Sub
                        End If
                    End If
                End If

                ' Blocks are written in a fixed order, and the first WriteConfig that returns
                ' False ends the step.
                If Common.MainConn Or Common.UsbConn = 1 Or Common.UsbConn = 3 Then
                    If Not WriteConfig(BigConfig_1000, 30, 1, 1, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_1150, 31, 2, 11, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_1350, 33, 2, 24, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_1600, 35, 2, 40, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_1650, 37, 2, 44, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_1800, 39, 2, 54, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_1950, 41, 2, 64, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_2050, 43, 2, 71, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_2100, 45, 2, 75, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_2200, 47, 3, 82, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_2400, 50, 3, 95, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_2600, 53, 3, 108, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_2700, 56, 3, 115, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_3000, 59, 3, 170, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_4000, 62, 3, 128, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_4100, 65, 3, 135, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_4200, 68, 3, 142, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_4300, 71, 3, 149, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_4600, 80, 3, 202, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_4680, 83, 1, 202, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_4800, 84, 1, 215, False) Then Exit Sub
                    ' Blocks 5000 and 5500 are written only for UserQX = 9, though they were read
                    ' for every user above.
                    If Common.UserQX = 9 Then
                        If Not WriteConfig(BigConfig_5000, 85, 2, -1, False) Then Exit Sub
                        If Not WriteConfig(BigConfig_5500, 87, 2, -1, False) Then Exit Sub
                    End If
                    If Not WriteConfig(BigConfig_20000, 89, 2, 228, False) Then Exit Sub
                    If Not WriteConfig(BigConfig_10000, 91, 2, 228, False) Then Exit Sub
                    If MainBuild >= HPM6.Enum_Build.Main_6 Then
                        If Not WriteConfig(BigConfig_9300, 93, 2, 149, False) Then Exit Sub
                        If Not WriteConfig(BigConfig_9400, 95, 2, 156, False) Then Exit Sub
                    End If
                    If MainBuild >= HPM6.Enum_Build.Main_7 Then
                        If Not WriteConfig(BigConfig_9500, 97, 1, 244, False) Then Exit Sub
                        If Not WriteConfig(Bigconfig_2900, 98, 1, 244, False) Then Exit Sub
                    End If
                    ' PLC data is written when WritePLC is set or a program was opened or
                    ' edited (OpenNewPlcFlag).
                    If Common.ComCmd.WritePLC Or OpenNewPlcFlag Then
                        If Not WritePLCData() Then
                            WorkNum = 0
                            Common.ComCmd.WConfig = False
                            Common.ProgressBar.Visible = False
                            MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                            Common.BtnCancel.Visible = False
                            Exit Sub
                        End If
                    End If
                End If

                ' On the display link, block 2700 is written first. WriteFont then always runs,
                ' and WritePicture runs only when WritePicture is set.
                If Common.ShowConn Or Common.UsbConn = 2 Or Common.UsbConn = 4 Then
                    If Not WriteConfig(BigConfig_2700, 97, 3, 115, True) Then Exit Sub
                    If Not WriteFont(False) Then
                        WorkNum = 0
                        Common.ComCmd.WConfig = False
                        Common.ProgressBar.Visible = False
                        MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                        Common.BtnCancel.Visible = False
                        Exit Sub
                    End If
                    If Common.ComCmd.WritePicture Then
                        If Not WritePicture() Then
                            WorkNum = 0
                            Common.ComCmd.WConfig = False
                            Common.ProgressBar.Visible = False
                            MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                            Common.BtnCancel.Visible = False
                            Exit Sub
                        End If
                    End If
                End If

                ' After success WorkNum stays at 6, so the next calls step on to step 1 unless
                ' another flag is pending.
                Common.ComCmd.WConfig = False
                Common.ProgressBar.Visible = False
                Common.BtnCancel.Visible = False
                MsgBox(Info(info_Text.模块配置写入完成), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))

            Case 7
                '读取历史记录
                If Common.MainConn Or Common.UsbConn = 1 Or Common.UsbConn = 3 Then
                    ' Step 7 reads the event history. ReadWhichLog False reads through
                    ' ReadAlarmlog, and True through ReadEventlog.
                    If Not Common.ComCmd.ReadEventLog Then Exit Sub
                    If MainBuild >= HPM6.Enum_Build.Main_7 Then
                        Dim bright = ReadModulePassword()
                        ' Results 2 and 3 also re-enable Frm_AlarmLog.Button1. Result 3 shows no
                        ' message and leaves WorkNum at 7.
                        Select Case bright
                            Case 0
                                MsgBox(Info(info_Text.通讯失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                                WorkNum = 0
                                Common.ComCmd.ReadEventLog = False
                                Common.ProgressBar.Visible = False
                                Exit Sub
                            Case 2
                                WorkNum = 0
                                Common.ComCmd.ReadEventLog = False
                                Common.ProgressBar.Visible = False
                                MsgBox(Info(info_Text.没有权限), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                                Frm_AlarmLog.Button1.Enabled = True
                                Exit Sub
                            Case 3
                                Common.ComCmd.ReadEventLog = False
                                Common.ProgressBar.Visible = False
                                Frm_AlarmLog.Button1.Enabled = True
                                Exit Sub
                        End Select
                        Common.LostOperateTime = Date.Now
                    End If
                    Common.ProgressBar.Visible = True
                    Common.ProgressBar.Value = 10
                    If Not Common.ComCmd.ReadWhichLog Then
                        If ReadAlarmlog() Then
                            Common.ProgressBar.Visible = False
                            Common.ComCmd.ReadEventLog = False
                            MsgBox(Info(info_Text.读历史记录成功), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                        Else
                            WorkNum = 0
                            Common.ComCmd.ReadEventLog = False
                            Common.ProgressBar.Visible = False
                            MsgBox(Info(info_Text.读历史记录失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                        End If
                    Else
                        If ReadEventlog() Then
                            Common.ProgressBar.Visible = False
                            Common.ComCmd.ReadEventLog = False
                            MsgBox(Info(info_Text.读历史记录成功), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                        Else
                            WorkNum = 0
                            Common.ComCmd.ReadEventLog = False
                            Common.ProgressBar.Visible = False
                            MsgBox(Info(info_Text.读历史记录失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                        End If
                    End If
                End If

            Case 8
                '清除历史记录
                If Common.MainConn Or Common.UsbConn = 1 Or Common.UsbConn = 3 Then
                    ' Step 8 picks ClearEvent or ClearEventLog by ReadWhichLog, the same switch
                    ' step 7 uses. ClrEventLog is cleared whatever the outcome, and WorkNum stays
                    ' at 8.
                    If Not Common.ComCmd.ClrEventLog Then Exit Sub

                    If Not Common.ComCmd.ReadWhichLog Then
                        If Not ClearEvent() Then
                            MsgBox(Info(info_Text.清除历史记录失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                            Common.ComCmd.ClrEventLog = False
                        Else
                            MsgBox(Info(info_Text.清除历史记录成功), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                        End If
                    Else
                        If Not ClearEventLog() Then
                            MsgBox(Info(info_Text.清除历史记录失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                            Common.ComCmd.ClrEventLog = False
                        Else
                            MsgBox(Info(info_Text.清除历史记录成功), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                        End If
                    End If
                    Common.ComCmd.ClrEventLog = False
                End If

            Case 9
                '恢复出厂设置
                If Common.ComCmd.WriteJZData = 0 Then Exit Sub
                ' From Main_7 upward, only UserQX 2 or 9 pass. ReadModulePassword is then asked;
                ' results 0 and 2 drop the command, and any other value continues. A wait of 10 s
                ' or more reopens the TCP link.
                If MainBuild >= HPM6.Enum_Build.Main_7 Then '增加权限验证
                    If Common.UserQX <> 2 Then
                        If Common.UserQX <> 9 Then
                            ReDim JZAddrBuf(0)
                            Common.ComCmd.WriteJZData = 0
                            Common.ComCmd.WriteJZTime = False
                            WorkNum = 1
                            MsgBox(Info(info_Text.没有权限), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                            Exit Sub
                        End If
                    End If
                    Dim dbtime = Now
                    Dim bright = ReadModulePassword()
                    Select Case bright
                        Case 0
                            RemoteContorlFlag = 1
                            Common.ComCmd.RemoteControl = Enum_RemoteControl.NoControl
                            Common.ComCmd.WriteJZData = 0
                            WorkNum = 1
                            MsgBox(Info(info_Text.通讯失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                            Exit Sub
                        Case 2
                            RemoteContorlFlag = 1
                            Common.ComCmd.RemoteControl = Enum_RemoteControl.NoControl
                            Common.ComCmd.WriteJZData = 0
                            WorkNum = 1
                            MsgBox(Info(info_Text.没有权限), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                            Exit Sub
                    End Select
                    Dim endTime = Now
                    Dim dtime = endTime.Subtract(dbtime)
                    If dtime.TotalSeconds >= 10 AndAlso Common.TCPClient IsNot Nothing Then
                        Common.TCPClient.DisConnect()
                        Common.TCPClient.Connect()
                        Threading.Thread.Sleep(100)
                    End If
                    Common.LostOperateTime = Date.Now
                End If
                If USBHost2700_DFlag Then
                    If Common.ShowConn Or Common.UsbConn = 2 Or Common.UsbConn = 4 Then
                        If Common.ComCmd.WriteJZData = 0 Then Exit Sub
                        For i As Integer = 0 To JZDataBuf.Length - 1
                            ' Entries equal to &HFFFF are skipped; each other entry i goes to
                            ' address (WriteJZData And &HFFFF) + i. With WriteJZData = &H100 and
                            ' JZDataBuf = {5, &HFFFF, 7}, for example, 5 is written to &H100 and 7
                            ' to &H102.
                            If JZDataBuf(i) <> &HFFFF Then '全F
                                If Not ReadWriteDataShow(0, PDU_Write_Register, (Common.ComCmd.WriteJZData And &HFFFF) + i, CInt(JZDataBuf(i)), Nothing, -1, -1) Then
                                    WorkNum = 0
                                    Common.ComCmd.WriteJZData = 0
                                    Exit Sub
                                End If
                            End If
                        Next
                        Common.ComCmd.WriteJZData = 0
                        Common.ComCmd.WriteJZTime = False
                        WorkNum = 1
                    End If
                    ' The display branch clears the command, returns to step 1 and drops
                    ' USBHost2700_DFlag even when no display link was present.
                    Common.ComCmd.WriteJZData = 0
                    Common.ComCmd.WriteJZTime = False
                    WorkNum = 1
                    USBHost2700_DFlag = False
                Else
                    If Common.MainConn Or Common.UsbConn = 1 Or Common.UsbConn = 3 Then
                        If Common.ComCmd.WriteJZData = 0 Then Exit Sub
                        ' On the main link from Main_7 upward, ReadModulePassword is asked again
                        ' here. Results 0 and 2 shrink JZAddrBuf and drop the command.
                        If MainBuild >= HPM6.Enum_Build.Main_7 Then '增加权限验证
                            Dim bright = ReadModulePassword()
                            Select Case bright
                                Case 0
                                    MsgBox(Info(info_Text.通讯失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                                    ReDim JZAddrBuf(0)
                                    Common.ComCmd.WriteJZData = 0
                                    Common.ComCmd.WriteJZTime = False
                                    WorkNum = 1
                                    Exit Sub
                                Case 2
                                    ReDim JZAddrBuf(0)
                                    Common.ComCmd.WriteJZData = 0
                                    Common.ComCmd.WriteJZTime = False
                                    WorkNum = 1
                                    MsgBox(Info(info_Text.没有权限), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                                    Exit Sub
                            End Select
                            Common.LostOperateTime = Date.Now
                        End If
                        For i As Integer = 0 To JZDataBuf.Length - 1
                            If JZDataBuf(i) <> &HFFFF Then '全F
                                ' With WriteJZTime set, entries 5 and 6 are overwritten with the
                                ' current minute and second before each word is sent. This happens
                                ' as soon as any earlier entry is written, so those two entries
                                ' are no longer &HFFFF when the loop reaches them.
                                If Common.ComCmd.WriteJZTime Then
                                    JZDataBuf(5) = Now.Minute
                                    JZDataBuf(6) = Now.Second
                                End If
                                ' When the start address equals Addr_Config_Adjust + 51, each word
                                ' goes to its own address in JZAddrBuf(i) instead of a consecutive
                                ' one, so JZAddrBuf needs at least as many entries as JZDataBuf.
                                If Common.ComCmd.WriteJZData = Addr_Config_Adjust + 51 Then
                                    If Not ReadWriteData(0, PDU_Write_Register, JZAddrBuf(i), CUShort(JZDataBuf(i)), Nothing, -1, -1) Then
                                        WorkNum = 0
                                        Common.ComCmd.WriteJZData = 0
                                        Exit Sub
                                    End If
                                Else
                                    If Not ReadWriteData(0, PDU_Write_Register, (Common.ComCmd.WriteJZData And &HFFFF) + i, CUShort(JZDataBuf(i)), Nothing, -1, -1) Then
                                        WorkNum = 0
                                        Common.ComCmd.WriteJZData = 0
                                        Exit Sub
                                    End If
                                End If
                                ' For start addresses &H17C0 and &H17C1, a success message is
                                ' shown for each word written, not once per command.
                                If Common.ComCmd.WriteJZData = &H17C0 Or Common.ComCmd.WriteJZData = &H17C1 Then
                                    MsgBox(Info(info_Text.恢复成功), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                                End If
                            End If
                        Next
                        ' JZAddrBuf is cut back to one element after every main-link write and
                        ' every denied one.
                        ReDim JZAddrBuf(0)
                        Common.ComCmd.WriteJZData = 0
                        Common.ComCmd.WriteJZTime = False
                        WorkNum = 1
                    End If
                End If

            Case 10
                '读取更多历史记录
                If Common.MainConn Or Common.UsbConn = 1 Or Common.UsbConn = 3 Then
                    ' Step 10 runs when either the _Big or the _Small flag is set. Both may be set
                    ' at once; the _Big read then comes first.
                    If Not Common.ComCmd.ReadMoreEventLog_Big And Not Common.ComCmd.ReadMoreEventLog_Small Then Exit Sub

                    If MainBuild >= HPM6.Enum_Build.Main_7 Then
                        ' From Main_7 upward, only UserQX 1, 2 or 9 may read; the module password
                        ' is then checked as well.
                        If Common.UserQX <> 1 Then
                            If Common.UserQX <> 2 Then
                                If Common.UserQX <> 9 Then
                                    WorkNum = 0
                                    Common.ComCmd.ReadMoreEventLog_Big = False
                                    Common.ProgressBar.Visible = False
                                    MsgBox(Info(info_Text.没有权限), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                                    Exit Sub
                                End If
                            End If
                        End If
                        Dim bright = ReadModulePassword()
                        Select Case bright
                            Case 0
                                MsgBox(Info(info_Text.通讯失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                                WorkNum = 0
                                Common.ComCmd.ReadMoreEventLog_Big = False
                                Common.ProgressBar.Visible = False
                                Exit Sub
                            Case 2
                                WorkNum = 0
                                Common.ComCmd.ReadMoreEventLog_Big = False
                                Common.ProgressBar.Visible = False
                                MsgBox(Info(info_Text.没有权限), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                                Exit Sub
                        End Select
                        Common.LostOperateTime = Date.Now
                    End If

                    ' If the _Big read fails the step returns before the _Small read.
                    ' ReadMoreEventLog_Small then stays set, so the chain picks step 10 again.
                    If Common.ComCmd.ReadMoreEventLog_Big Then
                        If ReadMoreEventlog_Big() Then
                            Common.ProgressBar.Visible = False
                            Common.ComCmd.ReadMoreEventLog_Big = False
                            MsgBox(Info(info_Text.读历史记录成功), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                        Else
                            WorkNum = 0
                            Common.ComCmd.ReadMoreEventLog_Big = False
                            Common.ProgressBar.Visible = False
                            MsgBox(Info(info_Text.读历史记录失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                            Exit Sub
                        End If
                    End If
                    If Common.ComCmd.ReadMoreEventLog_Small Then
                        ' The _Small read starts from MoreEventRecord_SmallAddr. Success raises
                        ' ReadMoreOverEvent_Small instead of showing a message.
                        If ReadMoreEventlog_Small(MoreEventRecord_SmallAddr) Then
                            Common.ProgressBar.Visible = False
                            Common.ComCmd.ReadMoreEventLog_Small = False
                            RaiseEvent ReadMoreOverEvent_Small()
                        Else
                            WorkNum = 0
                            Common.ComCmd.ReadMoreEventLog_Small = False
                            Common.ProgressBar.Visible = False
                            MsgBox(Info(info_Text.读历史记录失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                        End If
                    End If
                End If

            Case 11
                '清除更多历史记录
                If Common.MainConn Or Common.UsbConn = 1 Or Common.UsbConn = 3 Then
                    If Not Common.ComCmd.ClrMoreEventLog Then Exit Sub
                    ' The user check applies only from Main_7 upward; older builds clear for any
                    ' UserQX.
                    If Common.UserQX <> 1 And Common.UserQX <> 2 And Common.UserQX <> 9 And MainBuild >= HPM6.Enum_Build.Main_7 Then
                        Common.ComCmd.ClrMoreEventLog = False
                        MsgBox(Info(info_Text.没有权限), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                        Exit Sub
                    End If
                    If Not ClearMoreEvent() Then
                        MsgBox(Info(info_Text.清除历史记录失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                        Common.ComCmd.ClrEventLog = False
                    Else
                        MsgBox(Info(info_Text.清除历史记录成功), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                    End If
                    Common.ComCmd.ClrMoreEventLog = False
                End If

            Case 12
                '读取文字
                If Not Common.ComCmd.ReadUnicode Then Exit Sub
                If Common.ShowConn Or Common.UsbConn = 2 Or Common.UsbConn = 4 Then
                    If Not ReadAllUnicode() Then
                        WorkNum = 0
                        Exit Sub
                    Else
                        Common.ComCmd.ReadUnicode = False
                    End If
                Else
                    ' Without a display link the request is just cleared, so stepping through step
                    ' 12 never blocks.
                    Common.ComCmd.ReadUnicode = False
                End If

            Case 13
                '写入语言包
                If Not Common.ComCmd.WriteLangString Then Exit Sub
                ' WriteZiKu needs a display link. Without one, the command ends with a failure
                ' message.
                If Common.ShowConn Or Common.UsbConn = 2 Or Common.UsbConn = 4 Then
                    Common.ProgressBar.Value = 0
                    Common.ProgressBar.Visible = True
                    If Not WriteZiKu() Then
                        WorkNum = 0
                        Common.ComCmd.WriteLangString = False
                        Common.ProgressBar.Visible = False
                        MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                        Exit Sub
                    Else
                        Common.ComCmd.WriteLangString = False
                        Common.ProgressBar.Visible = False
                        MsgBox(Info(info_Text.模块配置写入完成), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                    End If
                Else
                    Common.ComCmd.WriteLangString = False
                    MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                End If

            Case 14
                ' Step 14 reads each block back through ReadModConfig and adds up the getCompare
                ' results of all of them.
                If Not Common.ComCmd.CompareConfig Then Exit Sub
                Common.fr.Enabled = False
                Common.fr.Enabled = True
                Dim iComparesum As Integer = 0
                Dim CompareConfig As New List(Of BigConfig)
                ' The three shared lists are emptied first, so values from an earlier comparison
                ' are not carried into this one.
                Common.AddrValue.Clear()
                Common.PCValue.Clear()
                Common.CtrlValue.Clear()
                ' With no connection at all, the command is only cleared and no dialog appears.
                If (Common.MainConn Or Common.ShowConn Or Common.UsbConn > 0) Then
                    If Common.MainConn Or Common.UsbConn = 1 Or Common.UsbConn = 3 Then
                        ' The main-link list here reads BigConfig_9500 with no build check and
                        ' leaves out blocks 2700, 9300 and 9400. Block 2700 is read only on the
                        ' display side below.
                        If Not ReadModConfig(BigConfig_1000, 1, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_1150, 2, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_1350, 3, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_1600, 4, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_1650, 5, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_1800, 6, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_1950, 7, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_2050, 8, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_2100, 9, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_2200, 10, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_2400, 11, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_2600, 12, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_3000, 14, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_4000, 15, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_4100, 16, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_4200, 17, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_4300, 18, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_4600, 21, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_4680, 22, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_4800, 23, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_5000, 24, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_5500, 25, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_9500, 26, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_10000, 27, False) Then Exit Sub
                        If Not ReadModConfig(BigConfig_20000, 30, False) Then Exit Sub
                        CompareConfig.Add(BigConfig_1000)
                        CompareConfig.Add(BigConfig_1150)
                        CompareConfig.Add(BigConfig_1350)
                        CompareConfig.Add(BigConfig_1600)
                        CompareConfig.Add(BigConfig_1650)
                        CompareConfig.Add(BigConfig_1800)
                        CompareConfig.Add(BigConfig_1950)
                        CompareConfig.Add(BigConfig_2050)
                        CompareConfig.Add(BigConfig_2100)
                        CompareConfig.Add(BigConfig_2200)
                        CompareConfig.Add(BigConfig_2400)
                        CompareConfig.Add(BigConfig_2600)
                        CompareConfig.Add(BigConfig_3000)
                        CompareConfig.Add(BigConfig_4000)
                        CompareConfig.Add(BigConfig_4100)
                        CompareConfig.Add(BigConfig_4200)
                        CompareConfig.Add(BigConfig_4300)
                        CompareConfig.Add(BigConfig_4600)
                        CompareConfig.Add(BigConfig_4680)
                        CompareConfig.Add(BigConfig_4800)
                        CompareConfig.Add(BigConfig_9500)
                        CompareConfig.Add(BigConfig_10000)
                        CompareConfig.Add(BigConfig_20000)
                        ' The 23 main-link blocks each add their getCompare result to iComparesum
                        ' and 2 to the progress bar, 46 in all. A sum of 0 counts as a match.
                        For iLoop As Integer = 0 To CompareConfig.Count - 1
                            Dim icompRet As Integer = CompareConfig(iLoop).getCompare()
                            iComparesum += icompRet
                            Common.ProgressBar.Value += 2
                        Next
                    End If
                    If Common.ShowConn Or Common.UsbConn = 2 Or Common.UsbConn = 4 Then
                        If Not ReadModConfig(BigConfig_2700, 35, True) Then Exit Sub
                        iComparesum += BigConfig_2700.getCompare()
                    End If
                    Common.ProgressBar.Value = 100
                    Common.ComCmd.CompareConfig = False
                    Common.ProgressBar.Visible = False
                    Common.ProgressBar.Value = 0
                    ' Only a total of 0 gives the "OK" box. Any other total opens Dialog1 without
                    ' blocking, after the command flag has already been cleared.
                    If iComparesum = 0 Then
                        MsgBox("OK", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Info(info_Text.提示))
                    Else
                        Dialog1.Show()
                    End If
                Else
                    Common.ComCmd.CompareConfig = False
                    Common.ProgressBar.Visible = False
                    Common.ProgressBar.Value = 0
                End If

            ' Values above 14 reached by stepping return to 1, so the next call adds one and polls
            ' at step 2.
            Case Else
                WorkNum = 1
        End Select

    End Sub

    ''' <summary>
    ''' Reads 318 words from Addr_Monitor into RealTimeData, elements 0 to 317, which is the size
    ''' step 1 gives it. On failure it sets WorkNum to 0 itself, so callers only need to return.
    ''' </summary>
    Private Function ReadMonitorData() As Boolean
        If Not ReadWriteData(Common.ModAddr, PDU_Read, Addr_Monitor, 318, Nothing, -1, -1) Then
            WorkNum = 0
            Return False
        Else
            For i As Integer = 0 To 317
                RealTimeData(i) = InData(i)
            Next
            Return True
        End If
    End Function

    ''' <summary>
    ''' Reads 200 words from Addr_Monitor_Alarm into RealAlarmData, elements 0 to 199. On failure it
    ''' sets WorkNum to 0, like ReadMonitorData.
    ''' </summary>
    Private Function ReadMonitorAlarmData() As Boolean
        If Not ReadWriteData(Common.ModAddr, PDU_Read, Addr_Monitor_Alarm, 200, Nothing, -1, -1) Then
            WorkNum = 0
            Return False
        Else
            For i As Integer = 0 To 199
                RealAlarmData(i) = InData(i)
            Next
            Return True
        End If
    End Function

End Module
