Imports System.IO
Imports System.Threading

''' <summary>
''' The HPM6 controller as FrmMain drives it: its tree and protection page, its .hgm file,
''' and its configuration jobs against the stand-in controller (stubs/Device, on a free loopback
''' port, stopped at the end of each test).
''' </summary>
<Collection("HPM6 shared state")>
Public Class HPM6Tests

    Friend Shared Function NewController() As HPM6.HPM6
        NorleNix.Common.ProgressBar = New ToolStripProgressBar
        NorleNix.Common.ProgressBarFont = New ToolStripProgressBar
        NorleNix.Common.BtnCancel = New ToolStripSplitButton With {.Visible = False}
        NorleNix.Common.Language = NorleNix.Common._Language.简体中文
        NorleNix.Common.UserQX = HPM6.Qx.SUPPER_MANAGER
        NorleNix.Common.CancelFlag = False
        NorleNix.Common.Frm_MDI = New Form
        NorleNix.Common.fr = New Form
        Return New HPM6.HPM6("HPM6", True)
    End Function

    Private Shared Function Edit(ByVal Page As Form, ByVal Name As String) As UserControl.EditConfig_
        Return CType(Page.Controls.Find(Name, True)(0), UserControl.EditConfig_)
    End Function

    Private Shared Function OpenProtectionPage(ByVal Contr As HPM6.HPM6) As Form
        Using tv As New TreeView
            Contr.LoadTree(tv)
            Contr.TreeViewEvents(New TreeViewEventArgs(tv.Nodes(0).Nodes(0)))
        End Using
        Return NorleNix.Common.fr
    End Function

    <Fact>
    Public Sub TreeHasItsThreeRootsAndTheProtectionPageShowsTheInitialValues()
        Dim Contr = NewController()
        Using tv As New TreeView
            Contr.LoadTree(tv)
            Assert.Equal({"模块配置", "模块监控", "模块校准"}, tv.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray())
            Assert.True(tv.Nodes(0).Nodes.Count > 0)
        End Using
        Dim Page = OpenProtectionPage(Contr)
        Try
            Assert.IsType(Of HPM6.Frm_Gen)(Page)
            Assert.Equal(CLng(HPM6.BigConfig_1150.ConfigList(1).InitValue), Edit(Page, "EditConfig_0").CValue)
        Finally
            Page.Close()
        End Try
    End Sub

    ''' <summary>An edit on the page survives closing it, Save, a new controller and Open.</summary>
    <Fact>
    Public Sub ProtectionEditSurvivesSaveANewControllerAndOpen()
        Dim Contr = NewController()
        Dim File As String = Path.GetTempFileName()
        Try
            Dim Page = OpenProtectionPage(Contr)
            Dim Wanted As Long = HPM6.BigConfig_1150.ConfigList(1).InitValue + 17
            Edit(Page, "EditConfig_0").CValue = Wanted
            Page.Close()
            Assert.Equal(CUShort(Wanted), HPM6.BigConfig_1150.ConfigList(1).IndataValue)
            Assert.True(Contr.SaveFile(File))

            Contr = NewController()
            Assert.NotEqual(CUShort(Wanted), HPM6.BigConfig_1150.ConfigList(1).IndataValue)
            Assert.True(Contr.LoadFile(File))
            Page = OpenProtectionPage(Contr)
            Assert.Equal(Wanted, Edit(Page, "EditConfig_0").CValue)
            Page.Close()
        Finally
            IO.File.Delete(File)
        End Try
    End Sub

    ''' <summary>
    ''' Read configuration brings a packed word whose action byte the protection page cannot show
    ''' (99): the page's reload stops there, and closing it (its message answered) leaves that
    ''' word and the later ones as read, not the values the page showed before.
    ''' </summary>
    <Fact>
    Public Sub ProtectionPageThatCannotShowAStoredValueLeavesTheConfigurationAsItWas()
        Dim Contr = NewController()
        HPM6.BigConfig_1150.ConfigList(104).IndataValue = 0
        HPM6.BigConfig_1150.ConfigList(106).IndataValue = 50
        Dim Page = OpenProtectionPage(Contr)
        Dim Closer = AnswerDialogs()
        Try
            HPM6.BigConfig_1150.ConfigList(104).IndataValue = 99
            HPM6.BigConfig_1150.ConfigList(106).IndataValue = 123
            HPM6.ReadValueFlag = True
            Page.Enabled = False
            Page.Enabled = True
            HPM6.ReadValueFlag = False
            Page.Close()
        Finally
            HPM6.ReadValueFlag = False
            Closer.Dispose()
        End Try
        Assert.Equal({99US, 123US}, {HPM6.BigConfig_1150.ConfigList(104).IndataValue, HPM6.BigConfig_1150.ConfigList(106).IndataValue})
    End Sub

    <Fact>
    Public Sub LoadFileRefusesAnotherControllersFile()
        Dim Contr = NewController()
        Dim File As String = Path.GetTempFileName()
        Try
            IO.File.WriteAllText(File, "<Config><ConName>HPM6-PPU</ConName></Config>")
            Assert.False(Contr.LoadFile(File))
        Finally
            IO.File.Delete(File)
        End Try
    End Sub

    ''' <summary>
    ''' Rights of element i of a block: bit i Mod 16 of word QXindex + i \ 16 of the rights block;
    ''' the page's technician box of a 5-entry group sets all five bits, across a word boundary.
    ''' </summary>
    <Fact>
    Public Sub RightsBitsFollowTheElementAcrossWords()
        NewController()
        Dim Tech = HPM6.BigConfig_5000
        For Each c In Tech.ConfigList
            c.IndataValue = 0
        Next
        HPM6.Common_HPM6.writeLevel(HPM6.BigConfig_1150, 110, Tech, 11, True, 5)
        Assert.Equal(CUShort(&HC000), Tech.ConfigList(17).IndataValue)
        Assert.Equal(CUShort(&H7), Tech.ConfigList(18).IndataValue)
        Assert.True(HPM6.Common_HPM6.readLevel(HPM6.BigConfig_1150, 114, Tech, 11))
        Assert.False(HPM6.Common_HPM6.readLevel(HPM6.BigConfig_1150, 115, Tech, 11))
        HPM6.Common_HPM6.writeLevel(HPM6.BigConfig_1150, 111, Tech, 11, False, 1)
        Assert.Equal(CUShort(&H4000), Tech.ConfigList(17).IndataValue)
    End Sub

    Friend Shared Function StartDevice(ByVal Memory As Device.Bank) As Device.Links
        Dim Stand As New Device.Links(Memory, False)
        Dim Port = Stand.ListenTcp(0)
        NorleNix.Common.ComStyle = 3
        NorleNix.Common.USB_Com = False
        NorleNix.Common.TCPClient = New NorleNix.ModbusTCP("127.0.0.1", CUShort(Port))
        NorleNix.Common.TCPClient.Connect()
        Dim Deadline As Date = Now.AddSeconds(3)
        While Not NorleNix.Common.TCPClient.Connected AndAlso Now < Deadline
            Thread.Sleep(10)
        End While
        Assert.True(NorleNix.Common.TCPClient.Connected)
        NorleNix.Common.MainConn = True
        Return Stand
    End Function

    Friend Shared Sub StopDevice(ByVal Stand As Device.Links)
        NorleNix.Common.MainConn = False
        NorleNix.Common.TCPClient.DisConnect()
        NorleNix.Common.TCPClient = Nothing
        Stand.Stop()
    End Sub

    ''' <summary>Steps the work cycle (as FrmMain's timer does) until Done, at most 60 steps.</summary>
    Friend Shared Sub Cycle(ByVal Contr As HPM6.HPM6, ByVal Done As Func(Of Boolean))
        For i As Integer = 1 To 60
            Contr.Main_Cycle()
            Application.DoEvents()
            If Done() Then Exit Sub
        Next
        Assert.True(Done())
    End Sub

    ''' <summary>A timer that confirms FrmCompareDialog and closes message boxes and Dialog1 as they show.</summary>
    Friend Shared Function AnswerDialogs() As System.Windows.Forms.Timer
        Dim Closer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler Closer.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                        If TypeOf f Is HPM6.FrmCompareDialog Then
                                            f.DialogResult = DialogResult.OK
                                        ElseIf f.GetType().Name.Contains("MessageBox") OrElse TypeOf f Is HPM6.Dialog1 Then
                                            f.Close()
                                        End If
                                    Next
                                End Sub
        Closer.Start()
        Return Closer
    End Function

    ''' <summary>
    ''' Read configuration shows the device's values on the protection page; Write (confirmed in
    ''' FrmCompareDialog) sends the page's edit and every word where the PC and the device differ;
    ''' Compare lists a word changed on the device.
    ''' The dialogs the cycle shows are answered by a timer.
    ''' </summary>
    <Fact>
    Public Sub ReadWriteAndCompareThroughTheWorkCycle()
        Dim Contr = NewController()
        Dim Memory As New Device.Bank()
        Memory.Holding(173) = 7
        Memory.Holding(1151) = 4150
        Dim Stand = StartDevice(Memory)
        Dim Closer = AnswerDialogs()
        Dim Page = OpenProtectionPage(Contr)
        Try
            NorleNix.Common.ComCmd.RConfig = True
            Cycle(Contr, Function() Not NorleNix.Common.ComCmd.RConfig)
            Assert.Equal(4150L, Edit(Page, "EditConfig_0").CValue)

            Edit(Page, "EditConfig_4").CValue = 1234
            Memory.Holding(1151) = 999   ' changed on the device meanwhile: the PC's value goes back
            NorleNix.Common.ComCmd.WConfig = True
            Cycle(Contr, Function() Not NorleNix.Common.ComCmd.WConfig)
            Assert.Equal(CUShort(1234), Memory.Holding(1152))
            Assert.Equal(CUShort(4150), Memory.Holding(1151))

            Memory.Holding(1151) = 999
            NorleNix.Common.ComCmd.CompareConfig = True
            Cycle(Contr, Function() Not NorleNix.Common.ComCmd.CompareConfig)
            Assert.Equal({1151, 4150, 999}, {NorleNix.Common.AddrValue(0), NorleNix.Common.PCValue(0), NorleNix.Common.CtrlValue(0)})
        Finally
            Page.Close()
            Closer.Dispose()
            StopDevice(Stand)
        End Try
    End Sub

    ''' <summary>Passwords: six ASCII digits in 9500[56..58] (last word first), kept as five.</summary>
    <Fact>
    Public Sub ModulePasswordsAreReadFromTheDevice()
        NewController()
        Dim Memory As New Device.Bank()
        Dim Words() As UShort = {&H3234, &H3230, &H3030, &H3137, &H3033, &H3030, &H3538, &H3130, &H3030}
        For i As Integer = 0 To 8
            Memory.Holding(9556 + i) = Words(i)
        Next
        Dim Stand = StartDevice(Memory)
        Try
            Assert.Equal(HPM6.Common_HPM6.ReadPWResult.成功, HPM6.Common_HPM6.ReadModulePassword())
            Assert.Equal("02024", HPM6.ModPassword)
            Assert.Equal("00317", HPM6.TechnicianPwd)
            Assert.Equal("01058", HPM6.OperatorPwd)
        Finally
            StopDevice(Stand)
        End Try
        Assert.Equal("00318", HPM6.Common_HPM6.PasswordText(12600, 12339, 12336))
    End Sub

    ''' <summary>
    ''' The password dialog grants a level only for the device's password of that level: a
    ''' device whose engineer password is 02024 refuses 318 for 工程师 (the dialog stays, with
    ''' no rights, until cancelled) and takes 2024 on to the captcha.
    ''' </summary>
    <Fact>
    Public Sub PasswordDialogTakesOnlyTheDevicesPassword()
        NewController()
        NorleNix.Common.UserQX = 0
        NorleNix.Common.RemainingTimesLocked = 0
        Dim Memory As New Device.Bank()
        Dim Words() As UShort = {&H3234, &H3230, &H3030, &H3137, &H3033, &H3030, &H3538, &H3130, &H3030}
        For i As Integer = 0 To 8
            Memory.Holding(9556 + i) = Words(i)
        Next
        Dim Stand = StartDevice(Memory)
        Dim Typed As String = "318"
        Dim Refused As Boolean = False, Clicked As Boolean = False
        Dim Rights As Integer = -1
        Dim Answer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler Answer.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                        If Not f.Visible Then Continue For
                                        If TypeOf f Is HPM6.TOSPS Then
                                            CType(f, HPM6.TOSPS).CheckBox1.Checked = True
                                            CType(f, HPM6.TOSPS).OK.PerformClick()
                                        ElseIf f.GetType().Name.Contains("MessageBox") Then
                                            Refused = True
                                            f.Close()
                                        ElseIf TypeOf f Is HPM6.InYZM Then
                                            Rights = NorleNix.Common.UserQX
                                            f.DialogResult = DialogResult.Cancel
                                        ElseIf TypeOf f Is HPM6.ReadConfigPW Then
                                            Dim Dlg = CType(f, HPM6.ReadConfigPW)
                                            If Refused Then
                                                Rights = NorleNix.Common.UserQX
                                                Dlg.Cancel.PerformClick()
                                            ElseIf Not Clicked Then
                                                Clicked = True
                                                Dlg.ComboBox1.SelectedIndex = 2
                                                Dlg.PasswordTextBox.Text = Typed
                                                Dlg.BeginInvoke(New Action(AddressOf Dlg.OK.PerformClick))
                                            End If
                                        End If
                                    Next
                                End Sub
        Try
            Answer.Start()
            Assert.Equal(HPM6.Common_HPM6.ReadPWResult.取消, HPM6.Common_HPM6.ReadModulePassword())
            Assert.True(Refused)
            Assert.Equal(0, Rights)
            Typed = "2024"
            Refused = False
            Clicked = False
            Assert.Equal(HPM6.Common_HPM6.ReadPWResult.没有权限, HPM6.Common_HPM6.ReadModulePassword())
            Assert.False(Refused)
            Assert.Equal(9, Rights)
        Finally
            Answer.Dispose()
            NorleNix.Common.UserQX = HPM6.Qx.SUPPER_MANAGER
            NorleNix.Common.RemainingTimesLocked = 0
            StopDevice(Stand)
        End Try
    End Sub

    ''' <summary>Alarm records: code (label address + 1), year/month, day/hour, minute/second; 0 ends.</summary>
    <Fact>
    Public Sub AlarmLogShowsTheDevicesRecords()
        NewController()
        Dim Memory As New Device.Bank()
        Dim Rec() As UShort = {3, &H1806, &H1C0D, &H1E05, 25, &H1801, &H20A, &H0, 0}
        For i As Integer = 0 To Rec.Length - 1
            Memory.Holding(CInt(HPM6.AlarmLogAddr) + i) = Rec(i)
        Next
        Dim Stand = StartDevice(Memory)
        Try
            Assert.True(HPM6.Common_HPM6.ReadAlarmlog())
            Assert.Equal(2, HPM6.EventRecord.Length)
            Assert.Equal("002 跳闸停机报警1", HPM6.EventRecord(0).EventType)
            Assert.Equal("2024-06-28", HPM6.EventRecord(0).EventDate)
            Assert.Equal("13:30:05", HPM6.EventRecord(0).EventTime)
        Finally
            StopDevice(Stand)
        End Try
    End Sub

    ''' <summary>
    ''' Framing: long reads go out in frames of at most 120 registers; function 10 writes memory in
    ''' frames of at most 52 bytes at rising addresses; function 6 writes one register.
    ''' </summary>
    <Fact>
    Public Sub ReadWriteDataSplitsLongTransfersIntoFrames()
        NewController()
        Dim Memory As New Device.Bank()
        For i As Integer = 0 To 249
            Memory.Holding(3000 + i) = CUShort(i * 7)
        Next
        Dim Stand = StartDevice(Memory)
        Try
            Assert.True(HPM6.Common_HPM6.ReadWriteData(1, 3, 3000, 250))
            Assert.Equal(CUShort(249 * 7), HPM6.InData(249))
            Assert.Equal(CUShort(120 * 7), HPM6.InData(120))
            Dim Bytes(129) As Byte
            For i As Integer = 0 To 129
                Bytes(i) = CByte(i + 1)
            Next
            Assert.True(HPM6.Common_HPM6.ReadWriteData(0, 10, &H8180040UL, 130, Bytes))
            For i As Integer = 0 To 129
                Assert.Equal(CByte(i + 1), Memory.FlashByte(&H8180040UI + CUInt(i)))
            Next
            Assert.True(HPM6.Common_HPM6.ReadWriteData(0, 6, 4321, 77))
            Assert.Equal(CUShort(77), Memory.Holding(4321))
        Finally
            StopDevice(Stand)
        End Try
        Assert.Equal(New Byte() {9, 10, 8, 24, 0, 64, 3, 1, 2, 3, 0, 0}, HPM6.Mod_Frame.LongFrame(9, 10, &H8180040UL, 3, New Byte() {1, 2, 3}))
    End Sub

    ''' <summary>
    ''' Port USB: a new controller on the USB stand-in holding Memory, after its first cycle, handed
    ''' to Body; the cycle's dialogs are answered.
    ''' </summary>
    Private Shared Sub OverUsb(ByVal Memory As Device.Bank, ByVal Body As Action(Of HPM6.HPM6))
        Dim Contr = NewController()
        Dim Stand As New Device.Links(Memory, False)
        Dim Port As Integer = USB_HID_4000N.Port
        Dim Closer = AnswerDialogs()
        Try
            USB_HID_4000N.Port = Stand.ListenUsb(0)
            NorleNix.Common.ComStyle = 2
            NorleNix.Common.TCPClient = Nothing
            NorleNix.Common.UsbConn = 0
            Contr.Main_Cycle()
            Body(Contr)
        Finally
            Closer.Dispose()
            NorleNix.Common.UsbConn = 0
            NorleNix.Common.ComStyle = 0
            USB_HID_4000N.Port = Port
            Stand.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' Port USB: the cycle finds the controller on the USB stand-in (UsbConn 1, the main link), then
    ''' reads the configuration and writes a changed word in RTU frames over it.
    ''' </summary>
    <Fact>
    Public Sub ReadAndWriteConfigurationOverUsb()
        Dim Memory As New Device.Bank()
        Memory.Holding(173) = 7
        Memory.Holding(1151) = 4150
        OverUsb(Memory, Sub(Contr)
                            Assert.Equal(1US, NorleNix.Common.UsbConn)
                            Assert.True(Contr.IsConn())
                            NorleNix.Common.ComCmd.RConfig = True
                            Cycle(Contr, Function() Not NorleNix.Common.ComCmd.RConfig)
                            Assert.Equal(CUShort(4150), HPM6.BigConfig_1150.ConfigList(1).IndataValue)
                            HPM6.BigConfig_1150.ConfigList(2).IndataValue = 1234
                            NorleNix.Common.ComCmd.WConfig = True
                            Cycle(Contr, Function() Not NorleNix.Common.ComCmd.WConfig)
                            Assert.Equal(CUShort(1234), Memory.Holding(1152))
                        End Sub)
    End Sub

    ''' <summary>
    ''' Over USB the write keeps the window updating: Cancel (FrmMain's button raises CancelFlag),
    ''' clicked once it shows, stops the write of a new controller's configuration before its last
    ''' word (10169).
    ''' </summary>
    <Fact>
    Public Sub CancelStopsAWriteOverUsb()
        Dim Memory As New Device.Bank()
        Memory.Holding(173) = 7
        OverUsb(Memory, Sub(Contr)
                            Using Clicker As New System.Windows.Forms.Timer With {.Interval = 1}
                                AddHandler Clicker.Tick, Sub() If NorleNix.Common.BtnCancel.Available Then NorleNix.Common.CancelFlag = True
                                Clicker.Start()
                                NorleNix.Common.ComCmd.WConfig = True
                                Cycle(Contr, Function() Not NorleNix.Common.ComCmd.WConfig)
                            End Using
                            Assert.True(NorleNix.Common.CancelFlag)
                            Assert.Equal(0US, Memory.Holding(10169))
                        End Sub)
    End Sub

    ''' <summary>
    ''' Write configuration with nobody logged in: the terms (TOSPS) come first, in the program's
    ''' language; OK without the tick doesn't pass, Cancel ends the write with nothing written;
    ''' ticked and confirmed, the password dialog follows.
    ''' </summary>
    <Fact>
    Public Sub WriteShowsTheTermsBeforeThePassword()
        Dim Contr = NewController()
        NorleNix.Common.UserQX = 0
        NorleNix.Common.Language = NorleNix.Common._Language.英文
        Dim Memory As New Device.Bank()
        Memory.Holding(173) = 7
        Dim Stand = StartDevice(Memory)
        Dim Seen As New List(Of String)
        Dim Tick As Boolean = False
        Dim Answer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler Answer.Tick, Sub()
                                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                        If Not f.Modal OrElse Not f.Visible Then Continue For
                                        Seen.Add(f.Text)
                                        Dim Terms = TryCast(f, HPM6.TOSPS)
                                        If Terms Is Nothing Then
                                            f.DialogResult = DialogResult.Cancel
                                        ElseIf Tick Then
                                            Terms.CheckBox1.Checked = True
                                            Terms.OK.PerformClick()
                                        Else
                                            Terms.OK.PerformClick()
                                            If Terms.DialogResult = DialogResult.None Then Terms.Cancel.PerformClick()
                                        End If
                                    Next
                                End Sub
        Try
            Contr.Main_Cycle()
            Contr.Main_Cycle()
            Assert.Equal(7, HPM6.MainBuild)
            HPM6.BigConfig_1150.ConfigList(2).IndataValue = 1234
            Answer.Start()
            NorleNix.Common.ComCmd.WConfig = True
            Cycle(Contr, Function() Not NorleNix.Common.ComCmd.WConfig)
            Assert.Equal({"System Terms of Use and Privacy Statement"}, Seen)
            Assert.Equal(CUShort(0), Memory.Holding(1152))
            Tick = True
            Assert.Equal(HPM6.Common_HPM6.ReadPWResult.取消, HPM6.Common_HPM6.ReadModulePassword())
            Assert.Equal({"System Terms of Use and Privacy Statement", "Input Password"}, Seen.Skip(1))
        Finally
            Answer.Dispose()
            NorleNix.Common.Language = NorleNix.Common._Language.简体中文
            StopDevice(Stand)
        End Try
    End Sub
End Class
