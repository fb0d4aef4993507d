Imports System.Reflection
Imports System.Windows.Forms
Imports HPM6_PPU

''' <summary>
''' HPM6-PPU live pages: remote control, electrical readings, multi-set bus, alarm log, time
''' setting, system layout and the display's font memory, through the pages' own code and the work
''' cycle, against the stand-in controller (stubs/Device) on loopback.
''' </summary>
Public Class HPM6PPULiveTests

    Private Shared Function Setup() As HPM6_PPU.HPM6_PPU
        NorleNix.Common.Language = NorleNix.Common._Language.简体中文
        NorleNix.Common.ProgressBar = New ToolStripProgressBar()
        NorleNix.Common.ComCmd = New NorleNix.Common.Cmd
        NorleNix.Common.BtnCancel = New ToolStripSplitButton()
        NorleNix.Common.UserQX = -1
        Dim c As New HPM6_PPU.HPM6_PPU("HPM6-PPU", True)
        Define_HPM6_PPU.MainBuild = 0
        Return c
    End Function

    ''' <summary>Raises a control's Click as a user's click does.</summary>
    Private Shared Sub ClickOn(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Steps the work cycle until Done (at most 20 steps).</summary>
    Private Shared Sub Cycle(ByVal Done As Func(Of Boolean))
        For i As Integer = 1 To 20
            WorkMain_HPM6_PPU.Main_BigCycle()
            If Done() Then Exit Sub
        Next
        Assert.True(Done())
    End Sub

    <Fact>
    Public Sub RemoteKeyOfTheControlPanelSwitchesTheDeviceCoil()
        Setup()
        Dim Memory As New Device.Bank()
        Dim Stand = HPM6Tests.StartDevice(Memory)
        Try
            Using page As New Frm_Display_MC()
                ' 分闸 (Label1) is command 7: coil 6 on.
                ClickOn(page.Label1)
                Assert.Equal(CByte(7), NorleNix.Common.ComCmd.RemoteControl)
                Define_HPM6_PPU.WorkNum = 2
                Cycle(Function() NorleNix.Common.ComCmd.RemoteControl = 0)
                Assert.True(Memory.Coils(6))
                ' Button2 clears the flag first: command 41 goes out as OFF.
                Memory.Coils(40) = True
                ClickOn(page.Button2)
                Define_HPM6_PPU.WorkNum = 2
                Cycle(Function() NorleNix.Common.ComCmd.RemoteControl = 0)
                Assert.False(Memory.Coils(40))
            End Using
        Finally
            HPM6Tests.StopDevice(Stand)
        End Try
    End Sub

    <Fact>
    Public Sub OutputForceButtonsSwitchTheOutputCoilOnAndOff()
        Setup()
        Dim Memory As New Device.Bank()
        Dim Stand = HPM6Tests.StartDevice(Memory)
        Try
            Using page As New Frm_OutputMonitor()
                ' Output 2: Button4 forces on, Button3 off (command 22, coil 21).
                ClickOn(page.Button4)
                Define_HPM6_PPU.WorkNum = 2
                Cycle(Function() NorleNix.Common.ComCmd.RemoteControl = 0)
                Assert.True(Memory.Coils(21))
                ClickOn(page.Button3)
                Define_HPM6_PPU.WorkNum = 2
                Cycle(Function() NorleNix.Common.ComCmd.RemoteControl = 0)
                Assert.False(Memory.Coils(21))
            End Using
        Finally
            HPM6Tests.StopDevice(Stand)
        End Try
    End Sub

    <Fact>
    Public Sub CommRTRowsShowAndKeepTheirData()
        Setup()
        Dim d = HPM6_PPU.Mod_PLCReadWrite.PLC_CommRT_Data
        Array.Clear(d, 0, d.Length)
        ' Row 2: ID &H18FF1234, Data1 a constant 70000, Data2 measure 5; R11 = &H1ABC.
        BitConverter.GetBytes(&H18FF1234UI).CopyTo(d, 14)
        d(18) = 1 : BitConverter.GetBytes(70000UI).CopyTo(d, 19)
        d(23) = 2 : d(24) = 5
        BitConverter.GetBytes(&H1ABCUI).CopyTo(d, 280 + 10 * 4)
        Dim saved() As Byte = CType(d.Clone(), Byte())
        Using page As New Frm_PLC_CommRT()
            page.Show()
            Assert.Equal(CDec(&H18FF1234), page.NumericUpDown2.Value)
            Array.Clear(d, 0, d.Length)
            ClickOn(page.Button1)
        End Using
        Assert.Equal(saved, d)
    End Sub

    <Fact>
    Public Sub ElectricalPageScalesSignsAndDrawsThePhasors()
        Setup()
        NorleNix.Common.MainConn = True
        ReDim Define_HPM6_PPU.RealTimeData(269)
        Dim d = Define_HPM6_PPU.RealTimeData
        d(28) = 4000 : d(29) = 0            ' L1-L2 400.0 V (32-bit, upper word second)
        d(43) = 5000                        ' 50.00 Hz
        d(58) = 123                         ' 12.3 A
        d(74) = &HFFF6 : d(75) = &HFFFF     ' Q1 = -1.0 kvar: capacitive
        d(40) = &H7FFE                      ' no angle
        d(41) = 1200                        ' Ub at 120.0 degrees
        Try
            Using page As New Frm_DisPlayElect()
                page.DisValue()
                Assert.Equal("400.0V", page.Lbl_LL1.Text)
                Assert.Equal("50.00", page.Lbl_F1.Text)
                Assert.Equal("12.3", page.Lbl_I1.Text)
                Assert.Equal("-1.0", page.Lbl_Q1.Text)
                Assert.Equal("####", page.Lbl_PH1.Text)
                Assert.Equal("120.0", page.Lbl_PH2.Text)
                ' The phasor of Ub (slot 2) points down-right from the diagram's centre.
                page.DrawLine(2, 1200, 100, "Ub")
                Dim l3 As Microsoft.VisualBasic.PowerPacks.LineShape = GetType(Frm_DisPlayElect).GetProperty("Line3", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(page)
                Assert.True(l3.X2 > l3.X1)
                Assert.True(l3.Y2 > l3.Y1)
                Assert.Equal("Ub", page.Lab3.Text)
            End Using
        Finally
            NorleNix.Common.MainConn = False
        End Try
    End Sub

    <Fact>
    Public Sub BusSlotShowsTheUnitsStateBitsAndScaledValues()
        Setup()
        Using bus As New CustBus()
            bus.setNum(2)
            Dim dg As New DataShow
            ' Bit 0 breaker closed, bit 1 alarm; 123.4 kW, 50.00 Hz.
            dg.setData(3, &H3, 1234, 56, 4000, 5000, "1", enumComType.dg, False, False)
            Dim line As New DataShow
            ' A bus-tie line (outCtrl) shows its breaker from moutCorO and no readings.
            line.setData(21, 0, 1, 1, 1, 1, "2", enumComType.hpm, True, True)
            bus.fillContent("母排1", True, New List(Of DataShow) From {dg, line})
            Assert.Equal("母排1", bus.Label1.Text)
            Assert.True(bus.SwitchColse(0).Visible)
            Assert.False(bus.SwitchOpen(0).Visible)
            Assert.Equal("有功:123.4kWh", bus.YGLabel(0).Text)
            Assert.Equal("频率:50.00Hz", bus.FreLabel(0).Text)
            Assert.Equal("DG ID:3(1)", bus.IDLabel(0).Text)
            Assert.True(bus.SwitchColse(1).Visible)
            Assert.Equal("有功:---", bus.YGLabel(1).Text)
            Assert.Equal("SC ID:1(2)", bus.IDLabel(1).Text)
        End Using
    End Sub

    <Fact>
    Public Sub AlarmLogListsTheDeviceRecordsAndClearsThem()
        Setup()
        Dim Memory As New Device.Bank()
        Dim a As Integer = CInt(Define_HPM6_PPU.AlarmLogAddr)
        ' Code 1 on 2024-05-06 07:08:09.
        Memory.Holding(a) = 1 : Memory.Holding(a + 1) = &H1805 : Memory.Holding(a + 2) = &H607 : Memory.Holding(a + 3) = &H809
        Dim Stand = HPM6Tests.StartDevice(Memory)
        Try
            Using page As New Frm_AlarmLog()
                page.Show()
                Assert.True(Common_HPM6_PPU.ReadAlarmlog())
                Application.DoEvents()
                Assert.Equal(1, page.DataGridView1.RowCount)
                Assert.Equal("2024-05-06", page.DataGridView1(4, 0).Value)
                Assert.Equal("07:08:09", page.DataGridView1(5, 0).Value)
                Assert.True(Common_HPM6_PPU.ClearEvent())
                Application.DoEvents()
                Assert.Equal(CUShort(1), Memory.Holding(Mod_Enum_HPM6_PPU.Addr_Adjust_ClearEvent))
                Assert.Equal(0, page.DataGridView1.RowCount)
                page.Close()
            End Using
        Finally
            HPM6Tests.StopDevice(Stand)
        End Try
    End Sub

    ''' <summary>
    ''' Each log page opened again after one was closed: a read or a clear reaches the open page,
    ''' and the closed one is no longer called.
    ''' </summary>
    <Fact>
    Public Sub LogPagesOpenedAgainAfterACloseShowTheRecordsRead()
        Setup()
        Dim Memory As New Device.Bank()
        Dim a As Integer = CInt(Define_HPM6_PPU.AlarmLogAddr)
        Memory.Holding(a) = 1 : Memory.Holding(a + 1) = &H1805 : Memory.Holding(a + 2) = &H607 : Memory.Holding(a + 3) = &H809
        Dim ev As Integer = CInt(Define_HPM6_PPU.EventLogAddr)
        Memory.Holding(ev) = 1 : Memory.Holding(ev + 1) = &H1805 : Memory.Holding(ev + 2) = &H607 : Memory.Holding(ev + 3) = &H809
        ' The pages' handlers on the module's shared events (VB keeps an event E in the field EEvent).
        Dim Handlers = Function(Name As String) As Integer
                           Dim d = TryCast(GetType(Common_HPM6_PPU).GetField(Name & "Event", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), [Delegate])
                           Return If(d Is Nothing, 0, d.GetInvocationList().Length)
                       End Function
        Dim Before = {Handlers("ReadOverEvent"), Handlers("Clear_Event"), Handlers("ReadOverEventLog"), Handlers("Clear_EventLog")}
        Dim Stand = HPM6Tests.StartDevice(Memory)
        Try
            Using first As New Frm_AlarmLog()
                first.Show()
                first.Close()
            End Using
            Using page As New Frm_AlarmLog()
                page.Show()
                Assert.True(Common_HPM6_PPU.ReadAlarmlog())
                Application.DoEvents()
                Assert.Equal(1, page.DataGridView1.RowCount)
                Assert.True(Common_HPM6_PPU.ClearEvent())
                Application.DoEvents()
                Assert.Equal(0, page.DataGridView1.RowCount)
                page.Close()
            End Using
            Using first As New Frm_EventLog()
                first.Show()
                first.Close()
            End Using
            Assert.Equal(Before, {Handlers("ReadOverEvent"), Handlers("Clear_Event"), Handlers("ReadOverEventLog"), Handlers("Clear_EventLog")})
            Using page As New Frm_EventLog()
                page.Show()
                Assert.True(Common_HPM6_PPU.ReadEventlog())
                Application.DoEvents()
                Assert.Equal(1, page.DataGridView1.RowCount)
                page.Close()
            End Using
        Finally
            HPM6Tests.StopDevice(Stand)
        End Try
    End Sub

    <Fact>
    Public Sub SettingTheTimeWritesTheClockRegisters()
        Setup()
        Dim Memory As New Device.Bank()
        Dim Stand = HPM6Tests.StartDevice(Memory)
        Try
            Using page As New Frm_TimeAdjust()
                page.DateTimePicker1.Value = New Date(2025, 3, 4)
                page.DateTimePicker2.Value = New Date(2025, 3, 4, 5, 6, 7)
                ClickOn(page.TimeSet_Command)
                Define_HPM6_PPU.WorkNum = 2
                Cycle(Function() NorleNix.Common.ComCmd.WriteJZData = 0)
            End Using
            Dim r As Integer = Mod_Enum_HPM6_PPU.Addr_Monitor + 134
            Assert.Equal(New UShort() {25, 3, 4, 2, 5, 6, 7}, Enumerable.Range(r, 7).Select(Function(i) Memory.Holding(i)).ToArray())
        Finally
            HPM6Tests.StopDevice(Stand)
        End Try
    End Sub

    ''' <summary>
    ''' 与电脑时间同步, then an energy 设置 before the cycle has taken the clock: the clock still
    ''' goes to the device, and the energy counter is left as it was.
    ''' </summary>
    <Fact>
    Public Sub ASecondSetWhileTheClockWriteIsPendingLeavesItWhole()
        Setup()
        Dim Memory As New Device.Bank()
        Dim Stand = HPM6Tests.StartDevice(Memory)
        Try
            Using page As New Frm_TimeAdjust()
                ClickOn(page.PCTime_Command)
                page.NumericUpDown2.Value = 123.4D
                ClickOn(page.RunEnergySet_Command)
                Define_HPM6_PPU.WorkNum = 2
                Cycle(Function() NorleNix.Common.ComCmd.WriteJZData = 0)
            End Using
            Dim r As Integer = Mod_Enum_HPM6_PPU.Addr_Monitor
            Assert.Equal(CUShort(Now.Year Mod 100), Memory.Holding(r + 134))
            Assert.Equal(CUShort(Now.Month), Memory.Holding(r + 135))
            Assert.Equal(0US, Memory.Holding(r + 112))
            Assert.Equal(0US, Memory.Holding(r + 113))
        Finally
            HPM6Tests.StopDevice(Stand)
        End Try
    End Sub

    <Fact>
    Public Sub CalibrationFactorFromTheTargetAndTheReadingGoesToTheDevice()
        Setup()
        Dim Memory As New Device.Bank()
        Dim Stand = HPM6Tests.StartDevice(Memory)
        Try
            ReDim Define_HPM6_PPU.RealTimeData(269)
            Define_HPM6_PPU.RealTimeData(6) = 3800      ' the reading: 380.0 V
            Define_HPM6_PPU.JZSJData(3) = 10000         ' the factor now in use
            Using page As New Frm_Calibrate_VoltCurrent()
                ' Building the page (its range radio button checked) queues no write.
                Assert.Equal(0UL, CULng(NorleNix.Common.ComCmd.WriteJZData))
                ' Target 400.0 V: 400 * 10 * 10000 / 3800 = 10526.
                page.NumericUpDown1.Value = 400
                ClickOn(page.Button1)
                Assert.Equal(CULng(Mod_Enum_HPM6_PPU.Addr_Config_Adjust + 3), CULng(NorleNix.Common.ComCmd.WriteJZData))
                Define_HPM6_PPU.WorkNum = 2
                Cycle(Function() NorleNix.Common.ComCmd.WriteJZData = 0)
            End Using
            Assert.Equal(CUShort(10526), Memory.Holding(Mod_Enum_HPM6_PPU.Addr_Config_Adjust + 3))
        Finally
            HPM6Tests.StopDevice(Stand)
        End Try
    End Sub

    <Fact>
    Public Sub LayoutOfABusWithTwoUnitsIsKeptInTheBlock()
        Dim c As HPM6_PPU.HPM6_PPU = Setup()
        Dim b = Define_HPM6_PPU.BigConfig_2400
        b.ConfigList(91).IndataValue = 1
        ' Bus 1: main generator 2 (switch bit 2) and shore connection 1 (coil bit 4 + 1).
        b.ConfigList(98).IndataValue = &H4
        b.ConfigList(99).IndataValue = &H20
        Using page As New Frm_DrawPic()
            page.Show()
            Dim dm As DragMain = page.Panel6.Controls(0)
            Assert.Equal(2, dm.UpList.Count)
            Assert.Equal(CUShort(2), dm.UpList(1).mType)
            Assert.Equal(CUShort(1), dm.UpList(1).mID)
            b.ConfigList(98).IndataValue = 0
            b.ConfigList(99).IndataValue = 0
            page.Close()
        End Using
        ' Closing keeps the layout: the masks are written back from the tiles.
        Assert.Equal(CUShort(&H4), b.ConfigList(98).IndataValue)
        Assert.Equal(CUShort(&H20), b.ConfigList(99).IndataValue)
        Assert.Equal(CUShort(1), b.ConfigList(91).IndataValue)
        ' ... and the configuration file keeps it.
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "layout_" & Guid.NewGuid().ToString("N") & ".xml")
        Try
            Assert.True(c.SaveFile(file))
            b = Define_HPM6_PPU.BigConfig_2400
            b.ConfigList(98).IndataValue = 0 : b.ConfigList(99).IndataValue = 0
            Assert.True(c.LoadFile(file))
            b = Define_HPM6_PPU.BigConfig_2400
            Assert.Equal(CUShort(&H4), b.ConfigList(98).IndataValue)
            Assert.Equal(CUShort(&H20), b.ConfigList(99).IndataValue)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub FontMemoryHoldsTheTableThenTheGlyphs()
        Dim glyphs = FontUtil.findFontChar(New List(Of UShort) From {&H4E2D, &H6587})
        Assert.Equal(2, glyphs.Count)
        Assert.Equal(32, glyphs(0).Data.Length)
        ' A CJK glyph has ink.
        Assert.True(glyphs(0).Data.Any(Function(x) x <> 0))
        Dim img() As Byte = FontUtil.generate(glyphs, &H8140000UI)
        Assert.Equal(4 + 2 * 8 + 2 * 32, img.Length)
        Assert.Equal(2UI, BitConverter.ToUInt32(img, 0))
        Assert.Equal(CUShort(&H4E2D), BitConverter.ToUInt16(img, 4))
        Assert.Equal(&H8140000UI + 20UI, BitConverter.ToUInt32(img, 8))
        Assert.Equal(&H8140000UI + 52UI, BitConverter.ToUInt32(img, 16))
        Assert.Equal(glyphs(1).Data, img.Skip(52).Take(32).ToArray())
        Assert.Equal(New Byte() {&H2D, &H4E}, FontUtil.UshortListToBytes(New List(Of UShort) From {&H4E2D}, True))
        Assert.Equal(New Byte() {&H4E, &H2D}, FontUtil.UshortListToBytes(New List(Of UShort) From {&H4E2D}, False))
    End Sub

    ''' <summary>
    ''' The display is a unit of its own at the 显示器 address (TCPClientShow): the work cycle joins
    ''' it, and 写入 on the language page sends the strings there, not to the controller.
    ''' </summary>
    <Fact>
    Public Sub LanguageStringsGoToTheDisplayAtItsOwnAddress()
        Dim c As HPM6_PPU.HPM6_PPU = Setup()
        Dim Memory As New Device.Bank()
        Dim Shown As New Device.Bank()
        Dim Stand = HPM6Tests.StartDevice(Memory)
        Dim Display As New Device.Links(Shown, False)
        Dim Closer As Timer = HPM6Tests.AnswerDialogs()
        Try
            NorleNix.Common.TCPClientShow = New NorleNix.ModbusTCP("127.0.0.2", CUShort(Display.ListenTcp(0, "127.0.0.2")))
            NorleNix.Common.TCPClientShow.Connect()
            Dim Deadline As Date = Now.AddSeconds(3)
            While Not NorleNix.Common.TCPClientShow.Connected AndAlso Now < Deadline
                Threading.Thread.Sleep(10)
            End While
            Define_HPM6_PPU.WorkNum = 1
            c.Main_Cycle()
            Assert.True(NorleNix.Common.ShowConn)
            ' The edited translation column goes to the display: one string a row.
            Using page As New Frm_Translate()
                page.DataGridView1.RowCount = 2
                page.DataGridView1.Item(2, 0).Value = "AB"
                page.DataGridView1.Item(2, 1).Value = "C"
                ClickOn(page.button4)
            End Using
            Assert.Equal({"AB", "C"}, Mod_WriteFont.ZiKu_StrList.ToArray())
            For i As Integer = 1 To 60
                c.Main_Cycle()
                Application.DoEvents()
                If Not NorleNix.Common.ComCmd.WriteLangString Then Exit For
            Next
            Assert.False(NorleNix.Common.ComCmd.WriteLangString)
            ' Two 4-byte addresses, then "AB\0C\0": the strings start at &H8160008 and &H816000B.
            Dim f = Function(a As UInteger) Shown.FlashByte(a)
            Assert.Equal(&H8160008UI, BitConverter.ToUInt32({f(&H8160000UI), f(&H8160001UI), f(&H8160002UI), f(&H8160003UI)}, 0))
            Assert.Equal(&H816000BUI, BitConverter.ToUInt32({f(&H8160004UI), f(&H8160005UI), f(&H8160006UI), f(&H8160007UI)}, 0))
            Assert.Equal(New Byte() {65, 66, 0, 67, 0}, Enumerable.Range(8, 5).Select(Function(i) f(&H8160000UI + CUInt(i))).ToArray())
            Assert.Equal(CByte(0), Memory.FlashByte(&H8160008UI))
        Finally
            Closer.Dispose()
            NorleNix.Common.TCPClientShow.DisConnect()
            NorleNix.Common.TCPClientShow = Nothing
            NorleNix.Common.ShowConn = False
            Display.Stop()
            HPM6Tests.StopDevice(Stand)
        End Try
    End Sub

    ''' <summary>保存 to a file that can't be written says so.</summary>
    <Fact>
    Public Sub SavingATranslationThatCannotBeWrittenSaysSo()
        Setup()
        Dim Shown As Integer = 0
        Dim Closer As New Timer With {.Interval = 50}
        AddHandler Closer.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                        If f.GetType().Name.Contains("MessageBox") Then
                                            Shown += 1
                                            f.Close()
                                        End If
                                    Next
                                End Sub
        Try
            Closer.Start()
            Define_HPM6_PPU.LanguagePath = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"), "German.lang")
            Using page As New Frm_Translate()
                page.DataGridView1.RowCount = 1
                page.DataGridView1.Item(2, 0).Value = "AB"
                ClickOn(page.button2)
            End Using
            Assert.Equal(1, Shown)
        Finally
            Closer.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Words 89 and 94 start at 4097 (range 16, action 1): the page shows them, reads on to the
    ''' last group and stores an edit there with the words kept.
    ''' </summary>
    <Fact>
    Public Sub PowerProtectionPageReadsAndStoresEveryGroup()
        Setup()
        Dim b = Define_HPM6_PPU.BigConfig_1350
        Assert.Equal(CUShort(4097), b.ConfigList(89).IndataValue)
        b.ConfigList(141).IndataValue = 210
        Using page As New Frm_PowerProt()
            page.Show()
            Assert.Equal(16, page.ComboBox9.SelectedIndex)
            Assert.Equal(210L, page.EditConfig_36.CValue)
            page.EditConfig_36.CValue = 250
            page.Close()
        End Using
        Assert.Equal(CUShort(4097), b.ConfigList(89).IndataValue)
        Assert.Equal(CUShort(4097), b.ConfigList(94).IndataValue)
        Assert.Equal(CUShort(250), b.ConfigList(141).IndataValue)
    End Sub

    ''' <summary>
    ''' Over USB (no TCP client) a panel key from main build 11 asks for the password; answered
    ''' after 10 s, the key's coil is still sent.
    ''' </summary>
    <Fact>
    Public Sub RemoteKeyOverUsbAfterASlowPasswordSendsItsCoil()
        Setup()
        Dim Memory As New Device.Bank()
        Memory.Holding(Mod_Enum_HPM6_PPU.Addr_Config_Module + 3) = 4321
        Dim Stand As New Device.Links(Memory, False)
        Dim Port As Integer = USB_HID_4000N.Port
        Dim Slow As Stopwatch = Stopwatch.StartNew()
        Dim Answer As New Timer With {.Interval = 50}
        AddHandler Answer.Tick, Sub()
                                    For Each t In Application.OpenForms.OfType(Of HPM6.TOSPS)().ToList()
                                        t.CheckBox1.Checked = True
                                        t.OK.PerformClick()
                                    Next
                                    If Slow.ElapsedMilliseconds < 10500 Then Return
                                    For Each d In Application.OpenForms.OfType(Of InPW2)().ToList()
                                        d.PasswordTextBox.Text = "4321"
                                        ClickOn(d.OK)
                                    Next
                                End Sub
        Try
            USB_HID_4000N.Port = Stand.ListenUsb(0)
            NorleNix.Common.ComStyle = 2
            NorleNix.Common.UsbConn = 1
            NorleNix.Common.TCPClient = Nothing
            Define_HPM6_PPU.MainBuild = 11
            NorleNix.Common.ComCmd.RemoteControl = 7
            Slow.Restart()
            Answer.Start()
            Define_HPM6_PPU.WorkNum = 2
            WorkMain_HPM6_PPU.Main_BigCycle()
            Assert.True(Memory.Coils(6))
        Finally
            Answer.Dispose()
            NorleNix.Common.UsbConn = 0
            NorleNix.Common.ComStyle = 0
            NorleNix.Common.UserQX = -1
            USB_HID_4000N.Port = Port
            Stand.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' The event log page maximised in the main window: its three buttons and its grid (the first
    ''' column) start inside the page.
    ''' </summary>
    <Fact>
    Public Sub EventLogButtonsAndColumnsAreInsideThePage()
        Setup()
        Using main As New Form With {.IsMdiContainer = True, .Size = New Drawing.Size(1100, 760)}
            main.Show()
            Dim page As New Frm_EventLog With {.MdiParent = main, .WindowState = FormWindowState.Maximized}
            page.Show()
            Application.DoEvents()
            For Each c As Control In New Control() {page.Button1, page.Button2, page.Button3, page.DataGridView1}
                Dim r As Drawing.Rectangle = page.RectangleToClient(c.RectangleToScreen(c.ClientRectangle))
                Assert.True(r.Left >= 0 AndAlso r.Top >= 0 AndAlso r.Left < page.ClientSize.Width AndAlso r.Top < page.ClientSize.Height, c.Name & " at " & r.ToString())
            Next
            page.Close()
        End Using
    End Sub

    ''' <summary>
    ''' The calibration page's panel is greyed out with no link and stays usable with the display's
    ''' link alone (its USB host setting).
    ''' </summary>
    <Fact>
    Public Sub CalibrationPanelFollowsTheLinks()
        Setup()
        Dim Tick As MethodInfo = GetType(Frm_Calibrate_VoltCurrent).GetMethod("Timer1_Tick", BindingFlags.NonPublic Or BindingFlags.Instance)
        NorleNix.Common.MainConn = False : NorleNix.Common.UsbConn = 0 : NorleNix.Common.ShowConn = False
        Try
            Using page As New Frm_Calibrate_VoltCurrent()
                page.Show()
                Tick.Invoke(page, {page, EventArgs.Empty})
                Assert.False(page.Panel1.Enabled)
                NorleNix.Common.ShowConn = True
                Tick.Invoke(page, {page, EventArgs.Empty})
                Assert.True(page.Panel1.Enabled)
                Assert.True(page.Button57.Enabled)
                page.Close()
            End Using
        Finally
            NorleNix.Common.ShowConn = False
        End Try
    End Sub

    ''' <summary>Leaving the calibration page stops its reads (ReadJZData).</summary>
    <Fact>
    Public Sub LeavingTheCalibrationPageStopsItsReads()
        Setup()
        Using page As New Frm_Calibrate_VoltCurrent()
            page.Show()
            Assert.True(NorleNix.Common.ComCmd.ReadJZData)
            page.Close()
        End Using
        Assert.False(NorleNix.Common.ComCmd.ReadJZData)
    End Sub

    ''' <summary>
    ''' Read configuration brings a list index past a page's items: the check, load and analog
    ''' output pages leave that word and the later ones as they were when closed.
    ''' </summary>
    <Fact>
    Public Sub PagesWithAStoredIndexTheyCannotShowLeaveTheConfigurationAsItWas()
        Setup()
        ' Each page says so once. Under Mono the page is enabled again when the message closes;
        ' a fourth message means a page read again, and clearing the flag ends that loop.
        Dim Shown As New HashSet(Of Form)
        Dim Closer As New Timer With {.Interval = 50}
        AddHandler Closer.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                        If f.GetType().Name.Contains("MessageBox") AndAlso Shown.Add(f) Then
                                            If Shown.Count > 3 Then Define_HPM6_PPU.ReadValueFlag = False
                                            f.BeginInvoke(New Action(AddressOf f.Close))
                                        End If
                                    Next
                                End Sub
        Closer.Start()
        ' The page, its block, the word given an index past its list, and a later word edited too.
        Dim Check = Sub(page As Form, b As BigConfig, bad As Integer, index As UShort, later As Integer)
                        Using page
                            page.Show()
                            b.ConfigList(bad).IndataValue = index
                            Dim value As UShort = CUShort(b.ConfigList(later).IndataValue + 1)
                            b.ConfigList(later).IndataValue = value
                            Define_HPM6_PPU.ReadValueFlag = True
                            page.Enabled = False
                            page.Enabled = True
                            Define_HPM6_PPU.ReadValueFlag = False
                            page.Close()
                            Assert.Equal({index, value}, {b.ConfigList(bad).IndataValue, b.ConfigList(later).IndataValue})
                        End Using
                    End Sub
        Try
            Check(New Frm_Check(), Define_HPM6_PPU.BigConfig_2400, 7, 99US, 5)
            Check(New Frm_Load(), Define_HPM6_PPU.BigConfig_1350, 79, 99US * 256US, 81)
            Check(New Frm_AnalogOut(), Define_HPM6_PPU.BigConfig_2050, 0, 99US, 3)
            Assert.Equal(3, Shown.Count)
        Finally
            Closer.Dispose()
            Define_HPM6_PPU.ReadValueFlag = False
        End Try
    End Sub
End Class
