Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports HPM6_PPU

''' <summary>
''' HPM6-PPU: the controller's tree and pages as FrmMain drives them, the configuration file,
''' the rights bits and option tables the pages rest on, and read/write/compare of a block with the
''' stand-in controller (stubs/Device) over Modbus TCP on loopback.
''' </summary>
Public Class HPM6PPUTests

    Private Shared Function NewController() As HPM6_PPU.HPM6_PPU
        NorleNix.Common.Language = NorleNix.Common._Language.简体中文
        NorleNix.Common.ProgressBar = New ToolStripProgressBar()
        NorleNix.Common.ProgressBarFont = New ToolStripProgressBar()
        NorleNix.Common.BtnCancel = New ToolStripSplitButton()
        NorleNix.Common.UserQX = -1
        Return New HPM6_PPU.HPM6_PPU("HPM6-PPU", True)
    End Function

    <Fact>
    Public Sub TreeHasTheRootsFrmMainWalksAndOpensAPageWithItsBlockValues()
        Dim c As HPM6_PPU.HPM6_PPU = NewController()
        Dim tv As New TreeView()
        c.LoadTree(tv)
        Assert.Equal(3, tv.Nodes.Count)
        Assert.Equal("Net", tv.Nodes(0).Nodes(0).Name)
        Assert.Equal("模块监控", tv.Nodes(1).Text)
        Assert.Equal("日期/时间及累计数据", tv.Nodes(2).Nodes(0).Text)
        ' The generator page shows block 1150: its first word is the mains type list's index.
        Define_HPM6_PPU.BigConfig_1150.ConfigList(0).IndataValue = 2
        c.TreeViewEvents(New TreeViewEventArgs(tv.Nodes.Find("Gen", True)(0)))
        Dim page As Frm_Gen = Assert.IsType(Of Frm_Gen)(NorleNix.Common.fr)
        Try
            Assert.Equal(2, page.ComboBox3.SelectedIndex)
            Assert.Equal("两相三线", page.ComboBox3.Text)
            ' An edit on the page reaches the block when the page is left (FormClosing).
            page.ComboBox3.SelectedIndex = 3
        Finally
            page.Close()
        End Try
        Assert.Equal(CUShort(3), Define_HPM6_PPU.BigConfig_1150.ConfigList(0).IndataValue)
        ' A page's number is set before it opens: custom outputs page 3 shows outputs 5 and 6.
        c.TreeViewEvents(New TreeViewEventArgs(tv.Nodes.Find("OutCom3", True)(0)))
        Dim outs As Frm_Out_Relay_Com = Assert.IsType(Of Frm_Out_Relay_Com)(NorleNix.Common.fr)
        Assert.Equal("5", outs.Label70.Text)
        outs.Close()
    End Sub

    <Fact>
    Public Sub TreeFollowsTheLanguage()
        Dim c As HPM6_PPU.HPM6_PPU = NewController()
        Dim tv As New TreeView()
        NorleNix.Common.Language = NorleNix.Common._Language.英文
        c.LoadTree(tv)
        NorleNix.Common.Language = NorleNix.Common._Language.简体中文
        Assert.Equal("Module", tv.Nodes(0).Text)
        Assert.Equal("Module Calibrate", tv.Nodes(2).Text)
    End Sub

    <Fact>
    Public Sub FileKeepsEditsOfEveryBlockAndRefusesAnotherModel()
        Dim c As HPM6_PPU.HPM6_PPU = NewController()
        Dim file As String = Path.Combine(Path.GetTempPath(), "hpm6ppu_" & Guid.NewGuid().ToString("N") & ".hgm")
        Try
            Define_HPM6_PPU.BigConfig_1150.ConfigList(1).IndataValue = 4161
            Define_HPM6_PPU.BigConfig_1350.ConfigList(36).IndataValue = 1234
            Define_HPM6_PPU.BigConfig_20000.ConfigList(2549).IndataValue = 65535
            Assert.True(c.SaveFile(file))
            ' A new controller starts from the initial values, then the file brings the edits back.
            Dim c2 As HPM6_PPU.HPM6_PPU = NewController()
            Assert.NotEqual(CUShort(4161), Define_HPM6_PPU.BigConfig_1150.ConfigList(1).IndataValue)
            Assert.True(c2.LoadFile(file))
            Assert.Equal(CUShort(4161), Define_HPM6_PPU.BigConfig_1150.ConfigList(1).IndataValue)
            Assert.Equal(CUShort(1234), Define_HPM6_PPU.BigConfig_1350.ConfigList(36).IndataValue)
            Assert.Equal(CUShort(65535), Define_HPM6_PPU.BigConfig_20000.ConfigList(2549).IndataValue)
            ' FrmMain picks the model by //ConName; another model's file is refused.
            System.IO.File.WriteAllText(file, System.IO.File.ReadAllText(file).Replace("<ConName>HPM6-PPU<", "<ConName>HPM6<"))
            Assert.False(c2.LoadFile(file))
        Finally
            System.IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub FileOpenedWhileAPageIsShownIsNotOverwrittenByThatPage()
        Dim c As HPM6_PPU.HPM6_PPU = NewController()
        Dim tv As New TreeView()
        c.LoadTree(tv)
        Dim file As String = Path.Combine(Path.GetTempPath(), "hpm6ppu_" & Guid.NewGuid().ToString("N") & ".hgm")
        c.TreeViewEvents(New TreeViewEventArgs(tv.Nodes.Find("Gen", True)(0)))
        Dim page As Frm_Gen = Assert.IsType(Of Frm_Gen)(NorleNix.Common.fr)
        Try
            ' Save takes the page's edit; a later edit is not saved.
            page.ComboBox3.SelectedIndex = 3
            Assert.True(c.SaveFile(file))
            page.ComboBox3.SelectedIndex = 0
            ' Opening the file (FrmMain: a new controller, then LoadFile) shows the file's value.
            Dim c2 As HPM6_PPU.HPM6_PPU = NewController()
            Assert.True(c2.LoadFile(file))
            Assert.Equal(3, page.ComboBox3.SelectedIndex)
        Finally
            page.Close()
            System.IO.File.Delete(file)
        End Try
        Assert.Equal(CUShort(3), Define_HPM6_PPU.BigConfig_1150.ConfigList(0).IndataValue)
    End Sub

    <Fact>
    Public Sub RightsBitsSitInTheSectionWordOfTheirElement()
        NewController()
        Dim rights As BigConfig = Define_HPM6_PPU.BigConfig_5000
        For Each cfg In rights.ConfigList
            cfg.IndataValue = 0
        Next
        ' Gen section starts at word 11: element 3 is bit 3 of word 11, element 17 bit 1 of word 12.
        Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 14, rights, 11, True, 5)
        Assert.Equal(CUShort(&HC000), rights.ConfigList(11).IndataValue)
        Assert.Equal(CUShort(&H7), rights.ConfigList(12).IndataValue)
        Assert.True(Common_HPM6_PPU.readLevel(Define_HPM6_PPU.BigConfig_1150, 17, rights, 11))
        Assert.False(Common_HPM6_PPU.readLevel(Define_HPM6_PPU.BigConfig_1150, 13, rights, 11))
        Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 15, rights, 11, False, 1)
        Assert.Equal(CUShort(&H4000), rights.ConfigList(11).IndataValue)
        ' A bit past the rights block is neither read nor written.
        Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 16 * 300, rights, 11, True, 1)
        Assert.False(Common_HPM6_PPU.readLevel(Define_HPM6_PPU.BigConfig_1150, 16 * 300, rights, 11))
        ' The enable word: bit 0 enable, bit 1 auto answer, bit 2 latch.
        Assert.Equal(CUShort(5), Common_HPM6_PPU.setEnableInfo(True, False, True))
        Assert.True(Common_HPM6_PPU.getEnableInfo(5, 2))
        Assert.False(Common_HPM6_PPU.getEnableInfo(5, 1))
    End Sub

    ''' <summary>
    ''' The analog output page's rights boxes: on every output the technician box (技术员) writes
    ''' the technician block (BigConfig_5000) and the operator box the operator block (BigConfig_5500).
    ''' </summary>
    <Fact>
    Public Sub AnalogOutputRightsBoxesWriteTheBlockOfTheirRole()
        NewController()
        NorleNix.Common.UserQX = 9
        Try
            Using page As New Frm_AnalogOut()
                page.Show()
                page.CheckBox1.Checked = False : page.CheckBox2.Checked = True
                page.CheckBox3.Checked = False : page.CheckBox4.Checked = True
                page.Close()
            End Using
            For Each first As Integer In {0, 7}
                Assert.True(Common_HPM6_PPU.readLevel(Define_HPM6_PPU.BigConfig_2050, first, Define_HPM6_PPU.BigConfig_5000, 71), "technician, output from " & first)
                Assert.False(Common_HPM6_PPU.readLevel(Define_HPM6_PPU.BigConfig_2050, first, Define_HPM6_PPU.BigConfig_5500, 71), "operator, output from " & first)
            Next
        Finally
            NorleNix.Common.UserQX = -1
        End Try
    End Sub

    <Fact>
    Public Sub TableCodesGiveTheirTextInTheLanguageChosen()
        NewController()
        Assert.Equal("紧急停机报警", Common_HPM6_PPU.GetLanString(0, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E))
        Assert.Equal(320, ParaSet_HPM6_PPU.OutputAlarm_C.Length)
        NorleNix.Common.Language = NorleNix.Common._Language.英文
        Assert.Equal("Shutdown", Common_HPM6_PPU.GetLanString(ParaSet_HPM6_PPU._Action.报警停机, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E))
        Assert.Equal("Communication failed!", Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.通讯失败))
        NorleNix.Common.Language = NorleNix.Common._Language.繁体中文
        Assert.Equal("跳閘停機", Common_HPM6_PPU.GetLanString(4, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E))
        NorleNix.Common.Language = NorleNix.Common._Language.简体中文
        ' A code outside the table shows nothing rather than failing.
        Assert.Equal("", Common_HPM6_PPU.GetLanString(99, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E))
        ' Every stored code of the initial configuration has an entry (high byte 6 = alarm range 6).
        Assert.True(ParaSet_HPM6_PPU.ActionAlarmRange_C.Length > Define_HPM6_PPU.BigConfig_1150.ConfigList(104).IndataValue >> 8)
        Assert.True(ParaSet_HPM6_PPU.Output_E.Length > Define_HPM6_PPU.BigConfig_1950.ConfigList(17).IndataValue - 500)
    End Sub

    <Fact>
    Public Sub BlockReadsFromWritesToAndComparesWithTheDevice()
        NewController()
        Dim Memory As New Device.Bank()
        Dim Stand As New Device.Links(Memory, False)
        Dim Client As NorleNix.ModbusTCP = Nothing
        Dim block As BigConfig = Define_HPM6_PPU.BigConfig_1150
        Try
            For i As Integer = 0 To block.ConfigList.Count - 1
                Memory.Holding(block.Addr + i) = CUShort(1000 + i)
            Next
            Client = New NorleNix.ModbusTCP("127.0.0.1", CUShort(Stand.ListenTcp(0)))
            Client.Connect()
            Dim Deadline As Date = Now.AddSeconds(3)
            While Not Client.Connected AndAlso Now < Deadline
                Thread.Sleep(10)
            End While
            NorleNix.Common.TCPClient = Client
            NorleNix.Common.ComStyle = 3
            NorleNix.Common.MainConn = True
            ' Read configuration: the block takes the device's words (130 words: two frames).
            Assert.True(Common_HPM6_PPU.ReadConfig(block, 10, False))
            Assert.Equal(CUShort(1000), block.ConfigList(0).IndataValue)
            Assert.Equal(CUShort(1130), block.ConfigList(130).IndataValue)
            ' Write configuration: only the changed word goes out.
            block.ConfigList(5).IndataValue = 555
            Memory.Holding(block.Addr + 6) = 7
            Assert.True(Common_HPM6_PPU.WriteConfig(block, 0, 1, -1, False))
            Assert.Equal(CUShort(555), Memory.Holding(block.Addr + 5))
            Assert.Equal(CUShort(7), Memory.Holding(block.Addr + 6))
            ' Compare: the word changed on the device since is listed with both values.
            NorleNix.Common.AddrValue.Clear() : NorleNix.Common.PCValue.Clear() : NorleNix.Common.CtrlValue.Clear()
            Assert.True(Common_HPM6_PPU.ReadModConfig(block, 0, False))
            Assert.Equal(1, block.getCompare())
            Assert.Equal(block.Addr + 6, CUInt(NorleNix.Common.AddrValue(0)))
            Assert.Equal(1006, NorleNix.Common.PCValue(0))
            Assert.Equal(7, NorleNix.Common.CtrlValue(0))
        Finally
            NorleNix.Common.MainConn = False
            NorleNix.Common.TCPClient = Nothing
            If Client IsNot Nothing Then Client.DisConnect()
            Stand.Stop()
        End Try
        ' With the link gone a read fails and the connection is marked lost.
        NorleNix.Common.MainConn = True
        Assert.False(Common_HPM6_PPU.ReadWriteData(1, 3, 1150, 1))
        Assert.False(NorleNix.Common.MainConn)
    End Sub

    ''' <summary>Runs the work cycle until Done, closing the cycle's message boxes and answering its dialogs with OK.</summary>
    Private Shared Sub Cycle(ByVal c As HPM6_PPU.HPM6_PPU, ByVal Done As Func(Of Boolean))
        Dim closer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        If f.Modal Then f.DialogResult = DialogResult.OK
                                    Next
                                End Sub
        closer.Start()
        Try
            Dim Deadline As Date = Now.AddSeconds(30)
            While Not Done() AndAlso Now < Deadline
                c.Main_Cycle()
                Application.DoEvents()
            End While
        Finally
            closer.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub WorkCycleReadsWritesAndComparesTheConfigurationWithTheDevice()
        Dim c As HPM6_PPU.HPM6_PPU = NewController()
        Dim Memory As New Device.Bank()
        Dim Stand As New Device.Links(Memory, False)
        Dim Client As NorleNix.ModbusTCP = Nothing
        Try
            Memory.Holding(1151) = 690
            Memory.Holding(1352) = 800
            Client = New NorleNix.ModbusTCP("127.0.0.1", CUShort(Stand.ListenTcp(0)))
            Client.Connect()
            Dim Deadline As Date = Now.AddSeconds(3)
            While Not Client.Connected AndAlso Now < Deadline
                Thread.Sleep(10)
            End While
            NorleNix.Common.TCPClient = Client
            NorleNix.Common.ComStyle = 3
            NorleNix.Common.MainConn = True
            ' Read configuration (the toolbar sets RConfig): every block takes the device's words.
            NorleNix.Common.ComCmd.RConfig = True
            Cycle(c, Function() Not NorleNix.Common.ComCmd.RConfig)
            Assert.Equal(CUShort(690), Define_HPM6_PPU.BigConfig_1150.ConfigList(1).IndataValue)
            Assert.Equal(CUShort(800), Define_HPM6_PPU.BigConfig_1350.ConfigList(2).IndataValue)
            ' Write configuration: after the confirmation the changed words reach the device.
            Define_HPM6_PPU.BigConfig_1150.ConfigList(1).IndataValue = 400
            Define_HPM6_PPU.BigConfig_2200.ConfigList(1).IndataValue = 7
            NorleNix.Common.ComCmd.WConfig = True
            Cycle(c, Function() Not NorleNix.Common.ComCmd.WConfig)
            Assert.Equal(CUShort(400), Memory.Holding(1151))
            Assert.Equal(CUShort(7), Memory.Holding(2201))
            ' Compare lists the word changed on the device since.
            Memory.Holding(1352) = 900
            NorleNix.Common.ComCmd.CompareConfig = True
            Cycle(c, Function() Not NorleNix.Common.ComCmd.CompareConfig)
            Assert.Equal(1, NorleNix.Common.AddrValue.Count)
            Assert.Equal(1352, NorleNix.Common.AddrValue(0))
            Assert.Equal(900, NorleNix.Common.CtrlValue(0))
        Finally
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If TypeOf f Is Dialog1 Then f.Close()
            Next
            NorleNix.Common.ComCmd = New NorleNix.Common.Cmd
            NorleNix.Common.MainConn = False
            NorleNix.Common.TCPClient = Nothing
            If Client IsNot Nothing Then Client.DisConnect()
            Stand.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' The PLC of HPM6's editor is the controller's: a rung in the editor's page is in the file, is
    ''' drawn again by the editor after LoadFile in a new controller, is what Write configuration
    ''' sends to the device, and comes back with Read configuration.
    ''' </summary>
    <Fact>
    Public Sub EditorsPLCIsSavedOpenedWrittenAndReadBack()
        Dim c As HPM6_PPU.HPM6_PPU = NewController()
        Dim file As String = Path.Combine(Path.GetTempPath(), "hpm6ppu_" & Guid.NewGuid().ToString("N") & ".hgm")
        ' A label "L1" and a rung (flag 3, then an output) ending in the page's end row, as the
        ' editor keeps a page.
        Dim Page(3, 15) As Byte
        Page(0, 0) = 1 : Page(0, 3) = 1 : Page(0, 5) = AscW("L"c) : Page(0, 7) = AscW("1"c)
        Page(0, 9) = 32 : Page(0, 11) = 32 : Page(0, 13) = 32 : Page(0, 15) = 32
        Page(1, 0) = 2 : Page(1, 2) = 1 : Page(1, 5) = 3
        Page(2, 0) = 3 : Page(2, 2) = 1 : Page(2, 3) = 8 : Page(2, 5) = 7
        Page(3, 0) = 4 : Page(3, 2) = 1 : Page(3, 3) = 9
        HPM6.PLC_Page_LogicData_List.Add(Page)
        HPM6.Mod_PLCReadWrite.PLC_Timer_Data(3) = 9
        Dim Memory As New Device.Bank()
        Dim Stand As New Device.Links(Memory, False)
        Dim Client As NorleNix.ModbusTCP = Nothing
        Try
            Assert.True(c.SaveFile(file))
            Dim Rows() As Byte = Page.Cast(Of Byte)().ToArray()
            Dim c2 As HPM6_PPU.HPM6_PPU = NewController()
            Assert.Equal(0, HPM6.PLC_Page_LogicData_List.Count)
            Assert.True(c2.LoadFile(file))
            Assert.Equal(Rows, HPM6.PLC_Page_LogicData_List(0).Cast(Of Byte)().ToArray())
            Assert.Equal(CByte(9), HPM6.Mod_PLCReadWrite.PLC_Timer_Data(3))
            Dim tv As New TreeView()
            c2.LoadTree(tv)
            c2.TreeViewEvents(New TreeViewEventArgs(tv.Nodes.Find("PLC", True)(0)))
            Dim Editor As HPM6.Frm_PLC = Assert.IsType(Of HPM6.Frm_PLC)(NorleNix.Common.fr)
            Assert.Equal(2, Editor.FLPMain.Controls.Count)
            Editor.Close()
            ' Write configuration: the count, the timers at +2 and the rows at &H81803C0.
            Client = New NorleNix.ModbusTCP("127.0.0.1", CUShort(Stand.ListenTcp(0)))
            Client.Connect()
            Dim Deadline As Date = Now.AddSeconds(3)
            While Not Client.Connected AndAlso Now < Deadline
                Thread.Sleep(10)
            End While
            NorleNix.Common.TCPClient = Client
            NorleNix.Common.ComStyle = 3
            NorleNix.Common.MainConn = True
            NorleNix.Common.ComCmd.WConfig = True
            Cycle(c2, Function() Not NorleNix.Common.ComCmd.WConfig)
            Assert.Equal(CByte(4), Memory.FlashByte(Device.Bank.PLC_Flash))
            Assert.Equal(CByte(9), Memory.FlashByte(Device.Bank.PLC_Flash + 2UI + 3UI))
            Assert.Equal(Rows, Enumerable.Range(0, Rows.Length).Select(Function(i) Memory.FlashByte(&H81803C0UI + CUInt(i))).ToArray())
            ' Read configuration brings the same rung back into the editor's page.
            Dim c3 As HPM6_PPU.HPM6_PPU = NewController()
            NorleNix.Common.ComCmd.RConfig = True
            Cycle(c3, Function() Not NorleNix.Common.ComCmd.RConfig)
            Assert.Equal(Rows, HPM6.PLC_Page_LogicData_List(0).Cast(Of Byte)().ToArray())
            Assert.Equal(CByte(9), HPM6.Mod_PLCReadWrite.PLC_Timer_Data(3))
        Finally
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If TypeOf f Is Dialog1 OrElse TypeOf f Is HPM6.Frm_PLC Then f.Close()
            Next
            NorleNix.Common.ComCmd = New NorleNix.Common.Cmd
            NorleNix.Common.MainConn = False
            NorleNix.Common.TCPClient = Nothing
            If Client IsNot Nothing Then Client.DisConnect()
            Stand.Stop()
            System.IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub BlockReadsAndWritesOverTheUsbLink()
        Dim c As HPM6_PPU.HPM6_PPU = NewController()
        Dim Memory As New Device.Bank()
        Dim Stand As New Device.Links(Memory, False)
        Dim port As Integer = USB_HID_4000N.Port
        Dim block As BigConfig = Define_HPM6_PPU.BigConfig_1150
        Try
            For i As Integer = 0 To block.ConfigList.Count - 1
                Memory.Holding(block.Addr + i) = CUShort(2000 + i)
            Next
            USB_HID_4000N.Port = Stand.ListenUsb(0)
            NorleNix.Common.ComStyle = 2
            ' The cycle finds the controller on the USB link before it talks to it.
            NorleNix.Common.MainConn = False
            NorleNix.Common.UsbConn = 0
            c.Main_Cycle()
            Assert.Equal(1US, NorleNix.Common.UsbConn)
            Assert.True(c.IsConn())
            ' RTU frames over USB: a 131-word read and a single-register write.
            Assert.True(Common_HPM6_PPU.ReadConfig(block, 10, False))
            Assert.Equal(CUShort(2130), block.ConfigList(130).IndataValue)
            block.ConfigList(3).IndataValue = 33
            Assert.True(Common_HPM6_PPU.WriteConfig(block, 0, 1, -1, False))
            Assert.Equal(CUShort(33), Memory.Holding(block.Addr + 3))
            ' A link that stops answering counts as lost.
            Stand.Stop()
            Assert.False(Common_HPM6_PPU.ReadConfig(block, 10, False))
            Assert.Equal(0US, NorleNix.Common.UsbConn)
        Finally
            NorleNix.Common.UsbConn = 0
            NorleNix.Common.ComStyle = 0
            USB_HID_4000N.Port = port
            Stand.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub PowerPageBoxesEnableTheirPanelsAndValuesShowKilowatts()
        NewController()
        Define_HPM6_PPU.BigConfig_1350.ConfigList(2).IndataValue = 500
        Define_HPM6_PPU.BigConfig_1350.ConfigList(3).IndataValue = 300
        Using page As New Frm_PowerProt()
            page.Show()
            page.CheckBox1.Checked = True
            page.CheckBox1.Checked = False
            Assert.False(page.Panel4.Enabled)
            page.CheckBox50.Checked = False
            page.CheckBox50.Checked = True
            Assert.True(page.Panel17.Enabled)
            page.EditConfig_4.CValue = 250
            Assert.Equal("25.0%(125.0kW)", page.EditConfig_4.CView)
            page.EditConfig_34.CValue = 250
            Assert.Equal("25.0%(75.0kvar)", page.EditConfig_34.CView)
            page.Close()
        End Using
    End Sub

    <Fact>
    Public Sub LoadSizeLowersActivePowerToRatedKvarInKvarMode()
        NewController()
        Dim b = Define_HPM6_PPU.BigConfig_1350
        Using page As New Frm_LoadSize()
            page.Show()
            page.RadioButton4.Checked = True
            ' 5000 kW, 3000 kvar rated, power factor 0.80: 5000 kW would need 3750 kvar.
            b.ConfigList(2).ModValue = 5000 : b.ConfigList(3).ModValue = 3000
            page.TrackBar2.Value = 0
            page.TrackBar3.Value = 800
            page.TrackBar2.Value = 1000
            Assert.Equal(800, page.TrackBar2.Value)
            page.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SidePageWithAStoredValueItCannotShowLeavesTheConfigurationAsItWas()
        NewController()
        Dim b = Define_HPM6_PPU.BigConfig_2600
        b.ConfigList(0).IndataValue = 0
        b.ConfigList(3).IndataValue = 0
        Dim Closer = HPM6Tests.AnswerDialogs()
        Try
            Using page As New Frm_Side()
                page.Show()
                ' Read configuration brings a value the page cannot show.
                b.ConfigList(0).IndataValue = 99
                b.ConfigList(3).IndataValue = 257
                Define_HPM6_PPU.ReadValueFlag = True
                page.Enabled = False
                page.Enabled = True
                Define_HPM6_PPU.ReadValueFlag = False
                page.Close()
            End Using
        Finally
            Closer.Stop()
        End Try
        Assert.Equal({99US, 257US}, {b.ConfigList(0).IndataValue, b.ConfigList(3).IndataValue})
    End Sub

    ''' <summary>Raises a control's Click as a user's click does.</summary>
    Private Shared ReadOnly Click As Action(Of Control) = Sub(c) GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})

    ''' <summary>
    ''' Answers the layout's tile dialog (Frm_Selet) while it is shown: Seen gets the type and ID it
    ''' shows, then it takes Type and ID (unless Type is -1) and OK.
    ''' </summary>
    Private Shared Function AnswerTileDialog(ByVal Seen As List(Of Integer), Optional ByVal Type As Integer = -1, Optional ByVal ID As Integer = 0) As System.Windows.Forms.Timer
        Dim t As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.OfType(Of Frm_Selet)().ToList()
                                   Seen.AddRange({f.ComboBox1.SelectedIndex, f.ComboBox2.SelectedIndex})
                                   If Type >= 0 Then f.ComboBox1.SelectedIndex = Type : f.ComboBox2.SelectedIndex = ID
                                   f.Button1.PerformClick()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    <Fact>
    Public Sub LayoutTileIsPlacedByClickingThePaletteThenARow()
        NewController()
        Dim b = Define_HPM6_PPU.BigConfig_2400
        ' One group holding main generator 0.
        b.ConfigList(91).IndataValue = 1 : b.ConfigList(98).IndataValue = 1 : b.ConfigList(99).IndataValue = 0
        Using page As New Frm_DrawPic(), answer = AnswerTileDialog(New List(Of Integer), 1, 2)
            page.Show()
            Dim dm As DragMain = page.Panel6.Controls(0)
            ' A click on a row alone places nothing; after a click on the palette it places the
            ' tile chosen in the dialog (shaft generator 2).
            Click(dm.Panel2)
            Assert.Empty(dm.DownList)
            Click(page.PictureBox2)
            Click(dm.Panel2)
            Assert.Equal(1, dm.DownList.Count)
            Assert.Same(dm.DownList(0), dm.Panel2.Controls(0))
            page.Close()
        End Using
        ' Leaving the page stores the tile: shaft generator 2 is bit 2 of the coil mask.
        Assert.Equal(CUShort(1), b.ConfigList(98).IndataValue)
        Assert.Equal(CUShort(4), b.ConfigList(99).IndataValue)
    End Sub

    <Fact>
    Public Sub LayoutTileDialogShowsTheTileClickedAndOKKeepsIt()
        NewController()
        Dim b = Define_HPM6_PPU.BigConfig_2400
        ' One group holding shore connection 3 (coil bit 4 + 3); the dialog's last choice was 0/0.
        b.ConfigList(91).IndataValue = 1 : b.ConfigList(98).IndataValue = 0 : b.ConfigList(99).IndataValue = &H80
        Define_HPM6_PPU.mTypeIndex = 0 : Define_HPM6_PPU.mIDIndex = 0
        Dim seen As New List(Of Integer)
        Using page As New Frm_DrawPic(), answer = AnswerTileDialog(seen)
            page.Show()
            Dim dm As DragMain = page.Panel6.Controls(0)
            Click(dm.UpList(0))
            Assert.Equal({2, 3}, seen.ToArray())
            Assert.Equal(CUShort(2), dm.UpList(0).mType)
            Assert.Equal(CUShort(3), dm.UpList(0).mID)
            page.Close()
        End Using
    End Sub

    ''' <summary>The layout page with no group keeps the ComboBox2 choice (low byte of entry 110).</summary>
    <Fact>
    Public Sub LayoutPageWithNoGroupKeepsItsComboBox2Choice()
        NewController()
        Dim b = Define_HPM6_PPU.BigConfig_2400
        b.ConfigList(91).IndataValue = 0 : b.ConfigList(110).IndataValue = 0
        Using page As New Frm_DrawPic()
            page.Show()
            Assert.Equal(0, page.Panel6.Controls.Count)
            page.ComboBox2.SelectedIndex = 2
            page.Close()
        End Using
        Assert.Equal(CUShort(2), b.ConfigList(110).IndataValue)
    End Sub

    <Fact>
    Public Sub LayoutPageShowsOnlyTheGroupsOfTheTableItReads()
        Dim c As HPM6_PPU.HPM6_PPU = NewController()
        Dim tv As New TreeView()
        c.LoadTree(tv)
        Dim b = Define_HPM6_PPU.BigConfig_2400
        b.ConfigList(91).IndataValue = 2 : b.ConfigList(100).IndataValue = &H20
        c.TreeViewEvents(New TreeViewEventArgs(tv.Nodes.Find("DrawPic", True)(0)))
        Dim page As Frm_DrawPic = Assert.IsType(Of Frm_DrawPic)(NorleNix.Common.fr)
        Try
            Assert.Equal(2, page.Panel6.Controls.Count)
            ' File → New with the page shown: the initial table has one group (masks 15 and 17).
            NewController()
            Assert.Equal(1, page.Panel6.Controls.Count)
        Finally
            page.Close()
        End Try
        ' Leaving the page stores the one group: no mask of a second group is left behind.
        b = Define_HPM6_PPU.BigConfig_2400
        Assert.Equal({15US, 17US, 0US}, {b.ConfigList(98).IndataValue, b.ConfigList(99).IndataValue, b.ConfigList(100).IndataValue})
    End Sub

    <Fact>
    Public Sub OutputPageShowsEachOutputsControlsOnOneRowInOutputOrder()
        NewController()
        Using page As New Frm_Output()
            page.Show()
            ' Output k's controls as the code pairs them: number (Load's "11".."20" labels), type
            ' and source (ReadValue, getContent), alarm/function radios, remarks (combs1/combs2).
            Dim num = {"Label1", "Label2", "Label3", "Label4", "Label5", "Label6", "Label10", "Label7", "Label9", "Label8"}
            Dim typ = {1, 3, 5, 7, 9, 11, 111, 114, 117, 120}
            Dim src = {2, 4, 6, 8, 10, 12, 112, 115, 118, 121}
            Dim top = Function(n As String) page.PointToClient(page.Controls.Find(n, True)(0).PointToScreen(Point.Empty)).Y
            Dim last As Integer = -1
            For k As Integer = 0 To 9
                Dim y As Integer = top("ComboBox" & src(k))
                Assert.True(y > last + 10, "output " & (k + 1) & " below output " & k)
                For Each n In {num(k), "Label" & (31 + k), "ComboBox" & typ(k), "Panel" & (k + 2), "Label" & (11 + 2 * k), "cboStr_" & (k + 1), "Label" & (12 + 2 * k), "ComboBox" & (13 + k)}
                    Assert.InRange(top(n) - y, -6, 6)
                Next
                last = y
            Next
            page.Close()
        End Using
    End Sub

    <Fact>
    Public Sub OutputsOneAndTwoShowTheListOfTheAlarmOrFunctionTheyWrite()
        Dim c As HPM6_PPU.HPM6_PPU = NewController()
        Dim tv As New TreeView()
        c.LoadTree(tv)
        Dim b = Define_HPM6_PPU.BigConfig_1950
        ' Outputs 1 and 2 start on functions 7 and 8 (500 + index).
        b.ConfigList(1).IndataValue = 507 : b.ConfigList(5).IndataValue = 508
        c.TreeViewEvents(New TreeViewEventArgs(tv.Nodes.Find("Output0", True)(0)))
        Dim page As Frm_Output = Assert.IsType(Of Frm_Output)(NorleNix.Common.fr)
        Try
            ' 报警 on outputs 1 and 2 loads the alarm list, on the same index.
            Click(page.RadioButton1)
            Click(page.RadioButton4)
            Assert.Equal({"发电欠压", "起动失败报警"}, {page.ComboBox2.Text, page.ComboBox4.Text})
            ' 功能 on output 1 loads the function list again.
            Click(page.RadioButton2)
            Assert.Equal("公共指示报警", page.ComboBox2.Text)
        Finally
            page.Close()
        End Try
        Assert.Equal({507US, 8US}, {b.ConfigList(1).IndataValue, b.ConfigList(5).IndataValue})
    End Sub

    <Fact>
    Public Sub LampOutputStoredAs500ShowsTheFirstFunction()
        NewController()
        Define_HPM6_PPU.DIN16Num = 0
        Dim b = Define_HPM6_PPU.BigConfig_4400
        ' Output 1 on the first function (500 + 0).
        b.ConfigList(1).IndataValue = 500
        Dim Closer = HPM6Tests.AnswerDialogs()
        Try
            Using page As New Frm_LA()
                page.Show()
                Assert.True(page.RadioButton2.Checked)
                Assert.Equal(0, page.ComboBox2.SelectedIndex)
                page.Close()
            End Using
        Finally
            Closer.Stop()
        End Try
        Assert.Equal(CUShort(500), b.ConfigList(1).IndataValue)
    End Sub

    ''' <summary>Instrument 38 is the system state, 39 the breaker state: each value shows its own list's name.</summary>
    <Fact>
    Public Sub InstrumentConditionShowsTheStateNamesOfItsQuantity()
        NorleNix.Common.Language = NorleNix.Common._Language.简体中文
        HPM6.Initvalue_HPM6.SetInitvalue()
        For Each c In {New With {.Inst = 38, .Name = "=1 运行"}, New With {.Inst = 39, .Name = "=1 合闸"}}
            Dim Node As New HPM6.PLC_Condition_Node With {.NodeConditionType = 3, .InstrumentOperator_ID = 2}
            Using Dlg As New HPM6.Frm_PLC_Condition
                Dlg.EditNode = Node
                Dlg.Show()
                CType(Dlg.Controls.Find("Cbo_Instrumentation", True)(0), ComboBox).SelectedIndex = c.Inst
                CType(Dlg.Controls.Find("Nud_Value1", True)(0), NumericUpDown).Value = 1
                CType(Dlg.Controls.Find("Btn_OK", True)(0), Button).PerformClick()
            End Using
            Assert.Equal(c.Name, Node.LblBottom.Text)
        Next
    End Sub

    ''' <summary>The layout page marks switch 15, type-1 coil 0 and type-2 coil 3 in their own used flags (0-15, 16-19, 20-23).</summary>
    <Fact>
    Public Sub LayoutPageMarksEachItemInItsOwnUsedFlag()
        NewController()
        Dim b = Define_HPM6_PPU.BigConfig_2400
        b.ConfigList(91).IndataValue = 1 : b.ConfigList(98).IndataValue = 0 : b.ConfigList(99).IndataValue = &H81
        Using page As New Frm_DrawPic()
            page.Show()
            Assert.Equal({False, True, True}, {Define_HPM6_PPU.BoolList(15), Define_HPM6_PPU.BoolList(16), Define_HPM6_PPU.BoolList(23)})
            ' Deleting the group frees its flags.
            page.setBoolList(page.Panel6.Controls(0))
            Assert.Equal({False, False}, {Define_HPM6_PPU.BoolList(16), Define_HPM6_PPU.BoolList(23)})
            page.Close()
        End Using
    End Sub
End Class
