Imports System.IO
Imports System.Reflection
Imports System.Threading

''' <summary>
''' The program's main window (HGM9X00's FrmMain) as a user drives it: its start, its menus and toolbar,
''' its timers and the tree pane. The window is the program's own default instance, which HGM9X00's
''' Common module also uses; it is hidden and disposed at the end of each test, never closed
''' (closing ends the process, as the program does).
''' </summary>
<Collection("HPM6 shared state")>
Public Class FrmMainTests

    ''' <summary>
    ''' Everything is written before the default instance is touched, because Load reads it:
    ''' InitValue(0) comes from ModName in the first test. Link defaults to "USB", so Load starts no
    ''' TCP connect. MainConn, ShowConn and UsbConn are cleared so that a link marked up by an
    ''' earlier test does not carry over.
    ''' </summary>
    Private Shared Function StartMain(ByVal Model As String, Optional ByVal Link As String = "USB") As HGM9X00.FrmMain
        HGM9X00.My.Settings.ModName = Model
        HGM9X00.My.Settings.Languange = "0"
        HGM9X00.My.Settings.COM = Link
        HGM9X00.My.Settings.Encrypted = False
        NorleNix.Common.MainConn = False
        NorleNix.Common.ShowConn = False
        NorleNix.Common.UsbConn = 0
        NorleNix.Common.UserQX = HPM6.Qx.SUPPER_MANAGER
        ' After EndMain set the default instance to Nothing, this access makes a new window. Show
        ' runs its Load, and DoEvents lets the messages queued by showing it run before the test
        ' acts.
        Dim frm = HGM9X00.My.MyProject.Forms.FrmMain
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    Private Shared Sub EndMain(ByVal frm As HGM9X00.FrmMain)
        ' The timers stop first, so that no tick of this hidden window touches the shared state
        ' the next test sets up.
        frm.TmrMain.Enabled = False
        frm.TmrAlarm.Enabled = False
        frm.Timer1.Enabled = False
        ' Pages opened from the tree or the menus are MDI children and are disposed here, so none
        ' outlives its window.
        For Each Page As Form In frm.MdiChildren
            Page.Dispose()
        Next
        frm.Hide()
        ' Setting a My.Forms default instance to Nothing disposes it, so the next StartMain gets a
        ' fresh FrmMain.
        HGM9X00.My.MyProject.Forms.FrmMain = Nothing
        ' A new Cmd drops every command flag (RConfig, WConfig, CompareConfig) that a test left
        ' raised. AlarmType goes back to its no-alarm value so that TmrAlarm shows nothing later.
        NorleNix.Common.ComCmd = New NorleNix.Common.Cmd
        NorleNix.Common.AlarmType = NorleNix.Common._AlarmType.无报警
    End Sub

    ''' <summary>
    ''' Answers the next modal dialog the handler shows (a message box or the passwords form):
    ''' Fill may type into it first. Count says how many were answered.
    ''' </summary>
    Private Class Answerer
        Implements IDisposable
        ''' <summary>
        ''' This is a Windows Forms timer, so it ticks on the UI thread even while a modal dialog
        ''' runs its own loop. That is how the test, blocked inside PerformClick, still gets the
        ''' dialog answered within about 50 ms.
        ''' </summary>
        Private WithEvents Tmr As New System.Windows.Forms.Timer With {.Interval = 50}
        Private ReadOnly Result As DialogResult
        Private ReadOnly Fill As Action(Of Form)
        ''' <summary>
        ''' The test reads this after the blocking call returns, to check how many dialogs came up.
        ''' It is a plain field updated only on the UI thread.
        ''' </summary>
        Public Count As Integer

        Public Sub New(ByVal Result As DialogResult, Optional ByVal Fill As Action(Of Form) = Nothing)
            Me.Result = Result
            Me.Fill = Fill
            Tmr.Start()
        End Sub

        ''' <summary>
        ''' Each tick answers at most one dialog: the first visible modal form in OpenForms. Fill
        ''' runs before DialogResult is set, because setting DialogResult on a modal form closes it.
        ''' When two dialogs come in a row, they are answered on successive ticks.
        ''' </summary>
        Private Sub Tmr_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Tmr.Tick
            For Each f As Form In Application.OpenForms
                If f.Modal AndAlso f.Visible Then
                    If Fill IsNot Nothing Then Fill(f)
                    Count += 1
                    f.DialogResult = Result
                    Exit For
                End If
            Next
        End Sub

        ''' <summary>
        ''' Stopping the timer at the end of the Using block ensures that dialogs raised later in
        ''' the test are not answered by this Answerer.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            Tmr.Stop()
            Tmr.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' Finds a private instance handler by name and calls it with the window as sender, and
    ''' EventArgs.Empty unless e is given. A misspelled name makes GetMethod return Nothing, and the
    ''' Invoke then throws, failing the test.
    ''' </summary>
    Private Shared Sub Tick(ByVal frm As HGM9X00.FrmMain, ByVal Handler As String, Optional ByVal e As EventArgs = Nothing)
        GetType(HGM9X00.FrmMain).GetMethod(Handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {frm, If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Polls about every 5 ms, pumping messages each time so that timers and dialogs can proceed.
    ''' The last call to Done decides the result, so a condition met just at the deadline still
    ''' counts. For example, Seconds = 60 waits up to a minute for TmrMain to clear a command.
    ''' </summary>
    Private Shared Function PumpUntil(ByVal Done As Func(Of Boolean), ByVal Seconds As Integer) As Boolean
        Dim Deadline As Date = Now.AddSeconds(Seconds)
        While Not Done() AndAlso Now < Deadline
            Application.DoEvents()
            Thread.Sleep(5)
        End While
        Return Done()
    End Function

    ''' <summary>Lets pending TCP connects finish (a link dropped mid-connect upsets ModbusTCP).</summary>
    Private Shared Sub WaitLinks()
        ' Waits until each of the two clients is either absent or no longer AsynConnecting, for at
        ' most 5 seconds. The result is not checked; the wait only keeps a disconnect from landing
        ' mid-connect.
        PumpUntil(Function() (NorleNix.Common.TCPClient Is Nothing OrElse Not NorleNix.Common.TCPClient.AsynConnecting) AndAlso
                             (NorleNix.Common.TCPClientShow Is Nothing OrElse Not NorleNix.Common.TCPClientShow.AsynConnecting), 5)
    End Sub

    ''' <summary>
    ''' ListenTcp(0) returns the port the device took, and the client is aimed at it. The socket
    ''' must report Connected within 3 seconds before ComStyle 3 and MainConn are set. That way the
    ''' work cycle never sees a main link marked up while it has no connection.
    ''' </summary>
    Private Shared Function StartDevice(ByVal Memory As Device.Bank) As Device.Links
        Dim Stand As New Device.Links(Memory, False)
        Dim Port = Stand.ListenTcp(0)
        NorleNix.Common.MainIP = "127.0.0.1"
        NorleNix.Common.TCPClient = New NorleNix.ModbusTCP("127.0.0.1", CUShort(Port))
        NorleNix.Common.TCPClient.Connect()
        Assert.True(PumpUntil(Function() NorleNix.Common.TCPClient.Connected, 3))
        NorleNix.Common.ComStyle = 3
        NorleNix.Common.MainConn = True
        Return Stand
    End Function

    ''' <summary>
    ''' This runs in the reverse order of StartDevice: the link is marked down before the client is
    ''' disconnected and cleared, and the device stops last.
    ''' </summary>
    Private Shared Sub StopDevice(ByVal Stand As Device.Links)
        NorleNix.Common.MainConn = False
        If NorleNix.Common.TCPClient IsNot Nothing Then NorleNix.Common.TCPClient.DisConnect()
        NorleNix.Common.TCPClient = Nothing
        Stand.Stop()
    End Sub

    ''' <summary>
    ''' The start through FrmMain's own Load: settings into InitValue, the window's controls handed
    ''' to NorleNix.Common, the serial port, the link list, the ticks, the model's tree, the timers.
    ''' </summary>
    <Fact>
    Public Sub LoadStartsTheProgramFromTheSettings()
        Dim frm = StartMain("HPM6")
        Try
            ' InitValue(0) holds the model name taken from the ModName setting.
            Assert.Equal("HPM6", HGM9X00.Define.InitValue(0))
            Assert.Same(frm, NorleNix.Common.Frm_MDI)
            Assert.True(frm.IsMdiContainer)
            Assert.True(frm.KeyPreview)
            Assert.Same(frm.ToolStripProgressBar1, NorleNix.Common.ProgressBar)
            Assert.Same(frm.ToolStripProgressBar2, NorleNix.Common.ProgressBarFont)
            Assert.Same(frm.TLSBtnCancel, NorleNix.Common.BtnCancel)
            Assert.Same(frm.MenuStrip, NorleNix.Common.MainMenu)
            Assert.Same(frm.ToolStrip, NorleNix.Common.MainTool)
            Assert.Same(frm.Label1, NorleNix.Common.TopLable)
            Assert.Same(frm.ToolStripStatusLabel4, NorleNix.Common.ToolStripStatusLabel4)
            Assert.Same(frm.ToolStripStatusLabel7, NorleNix.Common.ToolStripStatusLabel7)
            Assert.IsType(Of NorleNix.FrmWarning)(NorleNix.Common.warnFrm)
            Assert.NotNull(NorleNix.Common.COM)
            Assert.IsType(Of HPM6.HPM6)(HGM9X00.Define.CurrentContr)
            Assert.Equal(3, frm.TreeView1.Nodes.Count)
            Assert.StartsWith("HPM6", frm.Text)
            Assert.True(frm.简体中文ToolStripMenuItem.Checked)
            Assert.True(frm.不加密ToolStripMenuItem.Checked)
            ' Languange "0" selects this menu text; the switch test checks that the same item is
            ' retitled for the other languages.
            Assert.Equal("读取配置(&R)", frm.读取配置RToolStripMenuItem.Text)
            Assert.Contains("TCP/IP", frm.ToolStripTextBox3.Items.Cast(Of String))
            Assert.Equal("USB", frm.ToolStripTextBox3.Text)
            Assert.True(frm.TmrMain.Enabled And frm.TmrAlarm.Enabled And frm.Timer1.Enabled)
        Finally
            EndMain(frm)
        End Try
    End Sub

    ''' <summary>Closing asks first; the settings are saved even when the user stays.</summary>
    <Fact>
    Public Sub ClosingAsksAndSavesTheSettings()
        Dim frm = StartMain("HPM6")
        Try
            ' InitValue(1) is changed after Load so that the test can see Languange become "2".
            ' This shows closing saves the settings from InitValue even when the answer is Cancel.
            HGM9X00.Define.InitValue(1) = "2"
            NorleNix.Common.Language = NorleNix.Common._Language.繁体中文
            ' Cancel answers the single confirmation, so the window stays open, as the Visible
            ' check confirms.
            Using Ask As New Answerer(DialogResult.Cancel)
                frm.Close()
                Assert.Equal(1, Ask.Count)
            End Using
            Assert.True(frm.Visible)
            Assert.Equal("2", HGM9X00.My.Settings.Languange)
        Finally
            EndMain(frm)
        End Try
    End Sub

    <Fact>
    Public Sub NewHpm6PpuFromTheToolbarMakesItsControllerAndTree()
        Dim frm = StartMain("HPM6")
        Try
            ' A name is put in the file box beforehand so that the test can see New clear it.
            frm.ToolStripTextBox4.Text = "old.hgm"
            frm.HPM6PPUToolStripMenuItem1.PerformClick()
            Assert.IsType(Of HPM6_PPU.HPM6_PPU)(HGM9X00.Define.CurrentContr)
            Assert.Equal("HPM6-PPU", HGM9X00.Define.InitValue(0))
            Assert.StartsWith("HPM6-PPU", frm.Text)
            Assert.Equal(3, frm.TreeView1.Nodes.Count)
            Assert.Equal("", frm.ToolStripTextBox4.Text)
        Finally
            EndMain(frm)
        End Try
    End Sub

    ''' <summary>New closes the old model's pages and leaves none of its link state.</summary>
    <Fact>
    Public Sub NewHpm6AfterHpm6PpuStartsClean()
        Dim frm = StartMain("HPM6-PPU")
        Try
            ' Selecting the tree's "Net" node opens Frm_Net as the only MDI child, which gives the
            ' switch to HPM6 a page of the old model to close.
            frm.TreeView1.SelectedNode = frm.TreeView1.Nodes(0).Nodes("Net")
            Assert.Equal("HPM6_PPU.Frm_Net", Assert.Single(frm.MdiChildren).GetType().FullName)
            ' UsbConn is raised so that the test can see New reset it to 0.
            NorleNix.Common.UsbConn = 1
            frm.HPM6ToolStripMenuItem.PerformClick()
            Assert.DoesNotContain(frm.MdiChildren, Function(f) f.GetType().Namespace = "HPM6_PPU")
            Assert.Equal(0US, NorleNix.Common.UsbConn)
            Assert.Equal("未连接", frm.ToolStripStatusLabel3.Text)
        Finally
            EndMain(frm)
        End Try
    End Sub

    ''' <summary>Save writes the open file through the controller; the file reads back as HPM6.</summary>
    <Fact>
    Public Sub SaveWritesTheFileShownInTheToolbar()
        Dim frm = StartMain("HPM6")
        ' GetTempFileName leaves an empty file. Doc.Load only succeeds if Save really wrote XML
        ' into it.
        Dim File As String = Path.GetTempFileName()
        Try
            frm.ToolStripTextBox4.Text = File
            frm.SaveToolStripButton.PerformClick()
            Dim Doc As New Xml.XmlDocument()
            Doc.Load(File)
            Assert.Equal("HPM6", Doc.SelectSingleNode("//ConName").InnerText)
            Assert.True(frm.ToolStripTextBox4.Visible)
        Finally
            IO.File.Delete(File)
            EndMain(frm)
        End Try
    End Sub

    ''' <summary>With no HPM6/HPM6-PPU controller (an HGM model), saving says so and goes on.</summary>
    <Fact>
    Public Sub SavingWithNoModelSaysSo()
        ' The HGM9560 model gets no CurrentContr, which the first assert confirms.
        Dim frm = StartMain("HGM9560")
        Try
            Assert.Null(HGM9X00.Define.CurrentContr)
            frm.ToolStripTextBox4.Text = Path.Combine(Path.GetTempPath(), "none.hgm")
            ' One dialog is answered for each of the two saves, and the file named in the box must
            ' still not exist afterwards.
            Using Ask As New Answerer(DialogResult.OK)
                frm.SaveToolStripMenuItem.PerformClick()
                frm.仅保存PLCToolStripMenuItem.PerformClick()
                Assert.Equal(2, Ask.Count)
            End Using
            Assert.False(File.Exists(frm.ToolStripTextBox4.Text))
        Finally
            EndMain(frm)
        End Try
    End Sub

    ''' <summary>
    ''' A file that names HPM6 but whose values fail to load (5 loads, 70000 is no 16-bit value) leaves
    ''' the model as New makes it, with no file in the toolbar, so Save cannot write it over the file
    ''' open before.
    ''' </summary>
    <Fact>
    Public Sub OpenThatFailsToLoadLeavesNoFileForSaveToOverwrite()
        Dim frm = StartMain("HPM6")
        Dim Bad As String = Path.GetTempFileName()
        Try
            ' Config_1000 holds "5,70000", a pair in which the second value cannot fit 16 bits.
            File.WriteAllText(Bad, "<Config><ConName>HPM6</ConName><Config_1000>5,70000</Config_1000></Config>")
            frm.ToolStripTextBox4.Text = "old.hgm"
            ' The dialog's file name box, then its Open button, as a user types and clicks them.
            Using Ask As New Answerer(DialogResult.OK, Sub(f)
                                                           ' Only the dialog with a button captioned "Open" is
                                                           ' filled in. The other dialog of the two finds no
                                                           ' such button, and Fill returns, so it is simply
                                                           ' answered OK.
                                                           Dim Open = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = "Open")
                                                           If Open Is Nothing Then Exit Sub
                                                           ' The exact-type check skips controls derived from
                                                           ' ComboBox, leaving the plain drop-down combo that
                                                           ' serves as the file name box.
                                                           f.Controls.OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = Bad
                                                           Open.PerformClick()
                                                       End Sub)
                frm.OpenToolStripButton.PerformClick()
                Assert.Equal(2, Ask.Count)
            End Using
            Assert.Equal("", frm.ToolStripTextBox4.Text)
            ' The first value of the 1000 block equals its initial value, so even the 5 that did
            ' load was reset to what New makes.
            Assert.Equal(HPM6.InitValue_Config_1000(0), HPM6.BigConfig_1000.ConfigList(0).IndataValue)
        Finally
            File.Delete(Bad)
            EndMain(frm)
        End Try
    End Sub

    ''' <summary>The link: port list, baud rate, stop bits, encryption, TCP/IP addresses, status bar.</summary>
    <Fact>
    Public Sub LinkSettingsFromTheMenusAndToolbar()
        Dim frm = StartMain("HPM6")
        Try
            ' One menu click has to reach three places: ComBit, the serial port's BaudRate and the
            ' toolbar's text.
            frm.BitsToolStripMenuItem1.PerformClick()
            Assert.Equal(38400US, NorleNix.Common.ComBit)
            Assert.Equal(38400, NorleNix.Common.COM.BaudRate)
            Assert.Equal("38400", frm.ToolStripSplitButton1.Text)
            ' Setting SelectedItem fires the toolbar combo's handler, which sets ComBit and checks
            ' the matching menu item.
            frm.ToolStripSplitButton1.SelectedItem = "19200"
            Assert.Equal(19200US, NorleNix.Common.ComBit)
            Assert.True(frm.BitsToolStripMenuItem.Checked)

            frm.ToolStripMenuItem4.PerformClick()
            Assert.Equal(IO.Ports.StopBits.Two, NorleNix.Common.COM.StopBits)
            Assert.Equal(2US, NorleNix.Common.ComStop)

            frm.加密ToolStripMenuItem.PerformClick()
            Assert.True(NorleNix.Common.isEncrypted)
            ' SaveConfig writes the encryption choice to the settings. Here it is called directly
            ' rather than through closing.
            HGM9X00.Common.SaveConfig()
            Assert.True(HGM9X00.My.Settings.Encrypted)
            frm.不加密ToolStripMenuItem.PerformClick()
            Assert.False(NorleNix.Common.isEncrypted)

            ' The address is typed before TCP/IP is chosen, so that the address lists offer
            ' 127.0.0.1.
            frm.IpAddr1.IpAddress = "127.0.0.1"
            Dim TcpItem = frm.端口UToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem).First(Function(i) i.Text = "TCP/IP")
            ' The TCP/IP item is looked up by its text and clicked through the drop-down's Items,
            ' as a user would pick it.
            frm.端口UToolStripMenuItem.DropDown.Items(frm.端口UToolStripMenuItem.DropDownItems.IndexOf(TcpItem)).PerformClick()
            Assert.Equal("TCP/IP", HGM9X00.Define.InitValue(2))
            Assert.Equal(3, NorleNix.Common.ComStyle)
            Assert.Equal("TCP/IP", frm.ToolStripTextBox3.Text)
            Assert.True(frm.ComboBoxMain.Visible)
            ' Each of these steps may start a TCP connect, so WaitLinks follows each one before
            ' the next step or the disconnect in Finally.
            Tick(frm, "ComboBoxMain_Click")
            WaitLinks()
            frm.ComboBoxMain.SelectedItem = "127.0.0.1"
            WaitLinks()
            frm.ComboBoxShow.SelectedItem = "127.0.0.1"
            WaitLinks()
            Assert.Equal("127.0.0.1", NorleNix.Common.MainIP)
            Assert.Equal("127.0.0.1", NorleNix.Common.ShowIP)
            Assert.Equal("TCP/IP 127.0.0.1", frm.ToolStripStatusLabel2.Text)
            ' No device listens in this test, so the status bar keeps the not-linked text even
            ' with both addresses set.
            Assert.Equal("未连接", frm.ToolStripStatusLabel3.Text)

            ' Choosing USB again gives ComStyle 2 and hides the address box.
            frm.ToolStripTextBox3.SelectedItem = "USB"
            Assert.Equal(2, NorleNix.Common.ComStyle)
            Assert.False(frm.ComboBoxMain.Visible)
        Finally
            ' Both clients are shared statics. They are disconnected and cleared here so that the
            ' next test starts with no link.
            WaitLinks()
            If NorleNix.Common.TCPClient IsNot Nothing Then NorleNix.Common.TCPClient.DisConnect()
            NorleNix.Common.TCPClient = Nothing
            If NorleNix.Common.TCPClientShow IsNot Nothing Then NorleNix.Common.TCPClientShow.DisConnect()
            NorleNix.Common.TCPClientShow = Nothing
            NorleNix.Common.isEncrypted = False
            EndMain(frm)
        End Try
    End Sub

    ''' <summary>
    ''' Read configuration sets RConfig with progress shown (cancel only for a write, whose loops
    ''' read CancelFlag); the work cycle (TmrMain) serves it and the controller then holds the
    ''' device's values.
    ''' </summary>
    <Fact>
    Public Sub ReadConfigurationIsServedByTheWorkCycle()
        Dim frm = StartMain("HPM6", "TCP/IP")
        Dim Memory As New Device.Bank()
        ' ConfigList index i of the 1150 block maps to register 1150 + i, so 4150 in register 1151
        ' must show up in ConfigList(1).
        Memory.Holding(1151) = 4150
        Dim Stand = StartDevice(Memory)
        Try
            frm.TLSBtn_ReadConfig.PerformClick()
            Assert.True(NorleNix.Common.ComCmd.RConfig)
            Assert.True(frm.ToolStripProgressBar1.Visible)
            ' Dialogs shown while the cycle serves the read are answered OK. The wait ends when
            ' TmrMain clears RConfig, with up to 60 seconds allowed.
            Using Ask As New Answerer(DialogResult.OK)
                Assert.True(PumpUntil(Function() Not NorleNix.Common.ComCmd.RConfig, 60))
            End Using
            Assert.False(frm.TLSBtnCancel.Visible)
            Assert.Equal(CUShort(4150), HPM6.BigConfig_1150.ConfigList(1).IndataValue)
        Finally
            StopDevice(Stand)
            EndMain(frm)
        End Try
    End Sub

    ''' <summary>Compare (shown after Ctrl+J, Ctrl+Z) sets CompareConfig and the cycle serves it.</summary>
    <Fact>
    Public Sub CompareAppearsAfterCtrlJCtrlZAndIsServed()
        Dim frm = StartMain("HPM6-PPU")
        Try
            ' ChrW(10) and ChrW(26) are the key characters of Ctrl+J and Ctrl+Z, the letters'
            ' places in the alphabet. The same pair toggles Compare on and off again.
            Tick(frm, "FrmMain_KeyPress", New KeyPressEventArgs(ChrW(10)))
            Tick(frm, "FrmMain_KeyPress", New KeyPressEventArgs(ChrW(26)))
            Assert.True(frm.比较ToolStripMenuItem.Available)
            Assert.Equal("DataAdjust", frm.TreeView1.Nodes(2).Nodes(1).Name)
            Tick(frm, "FrmMain_KeyPress", New KeyPressEventArgs(ChrW(10)))
            Tick(frm, "FrmMain_KeyPress", New KeyPressEventArgs(ChrW(26)))
            Assert.False(frm.比较ToolStripMenuItem.Available)
            ' While Compare is shown, the third root has DataAdjust as its second child; once
            ' hidden, only one child is left.
            Assert.Equal(1, frm.TreeView1.Nodes(2).Nodes.Count)
        Finally
            EndMain(frm)
        End Try
        ' The second half uses HPM6 over TCP/IP with a device attached, because CompareConfig is
        ' served by the cycle.
        frm = StartMain("HPM6", "TCP/IP")
        Dim Memory As New Device.Bank()
        Dim Stand = StartDevice(Memory)
        Try
            ' HPM6's calibration root has no page of its own: the toggle still shows Compare.
            Tick(frm, "FrmMain_KeyPress", New KeyPressEventArgs(ChrW(10)))
            Tick(frm, "FrmMain_KeyPress", New KeyPressEventArgs(ChrW(26)))
            Assert.True(frm.比较ToolStripMenuItem.Available)
            Assert.Equal("DataAdjust", frm.TreeView1.SelectedNode.Name)
            Tick(frm, "比较ToolStripMenuItem_Click")
            Assert.True(NorleNix.Common.ComCmd.CompareConfig)
            Using Ask As New Answerer(DialogResult.OK)
                Assert.True(PumpUntil(Function() Not NorleNix.Common.ComCmd.CompareConfig, 60))
            End Using
            Assert.False(frm.ToolStripProgressBar1.Visible)
        Finally
            StopDevice(Stand)
            EndMain(frm)
        End Try
    End Sub

    ''' <summary>Reading or writing with no link says so and sets no command.</summary>
    <Fact>
    Public Sub ReadAndWriteWithNoLinkSaySo()
        Dim frm = StartMain("HPM6")
        Try
            ' TmrMain is stopped so that no cycle runs, and the flags checked below come only from
            ' the two menu handlers.
            frm.TmrMain.Enabled = False
            Using Ask As New Answerer(DialogResult.OK)
                frm.读取配置RToolStripMenuItem.PerformClick()
                frm.写入配置WToolStripMenuItem.PerformClick()
                ' Each menu item raises exactly one dialog when there is no link, two in all.
                Assert.Equal(2, Ask.Count)
            End Using
            Assert.False(NorleNix.Common.ComCmd.RConfig)
            Assert.False(NorleNix.Common.ComCmd.WConfig)
            Assert.False(frm.ToolStripProgressBar1.Visible)
        Finally
            EndMain(frm)
        End Try
    End Sub

    ''' <summary>Write sets WConfig once linked; the cancel button stops it.</summary>
    <Fact>
    Public Sub WriteIsQueuedAndTheCancelButtonRaisesTheFlag()
        Dim frm = StartMain("HPM6", "TCP/IP")
        Dim Memory As New Device.Bank()
        Dim Stand = StartDevice(Memory)
        Try
            ' With TmrMain stopped, WConfig stays raised long enough to be checked.
            frm.TmrMain.Enabled = False
            frm.TLSBtn_WriteConfig.PerformClick()
            Assert.True(NorleNix.Common.ComCmd.WConfig)
            Assert.False(NorleNix.Common.CancelFlag)
            ' PerformButtonClick clicks the split button's own face, not its drop-down, and that
            ' is what raises CancelFlag.
            frm.TLSBtnCancel.PerformButtonClick()
            Assert.True(NorleNix.Common.CancelFlag)
        Finally
            StopDevice(Stand)
            EndMain(frm)
        End Try
    End Sub

    ''' <summary>Write (confirmed in the cycle) sends the changed value to the device.</summary>
    <Fact>
    Public Sub WriteIsServedToTheDevice()
        Dim frm = StartMain("HPM6", "TCP/IP")
        Dim Memory As New Device.Bank()
        Dim Stand = StartDevice(Memory)
        Try
            Using Ask As New Answerer(DialogResult.OK)
                frm.读取配置RToolStripMenuItem.PerformClick()
                Assert.True(PumpUntil(Function() Not NorleNix.Common.ComCmd.RConfig, 60))
                ' The value is changed after the read, so that the write carries 1234 to register
                ' 1150 + 2 = 1152.
                HPM6.BigConfig_1150.ConfigList(2).IndataValue = 1234
                frm.写入配置WToolStripMenuItem.PerformClick()
                Assert.True(PumpUntil(Function() Not NorleNix.Common.ComCmd.WConfig, 60))
            End Using
            Assert.Equal(CUShort(1234), Memory.Holding(1152))
        Finally
            StopDevice(Stand)
            EndMain(frm)
        End Try
    End Sub

    ''' <summary>The language switch retitles menus and tree and saves the setting.</summary>
    <Fact>
    Public Sub LanguageSwitchFollowsThroughMenusTreeAndSettings()
        Dim frm = StartMain("HPM6")
        Try
            frm.英文EnglishToolStripMenuItem.PerformClick()
            Assert.Equal("&File", frm.FileMenu.Text)
            Assert.Equal("&Read Configuration", frm.读取配置RToolStripMenuItem.Text)
            Assert.True(frm.英文EnglishToolStripMenuItem.Checked)
            Assert.Equal("1", HGM9X00.My.Settings.Languange)
            Assert.Equal(NorleNix.Common._Language.英文, NorleNix.Common.Language)
            Dim EnglishRoot As String = frm.TreeView1.Nodes(0).Text
            frm.繁体中文ToolStripMenuItem1.PerformClick()
            Assert.Equal("文件(&F)", frm.FileMenu.Text)
            Assert.Equal("讀取配置(&R)", frm.读取配置RToolStripMenuItem.Text)
            ' Only a difference from the English root text is required; no exact wording is
            ' checked.
            Assert.NotEqual(EnglishRoot, frm.TreeView1.Nodes(0).Text)
            frm.简体中文ToolStripMenuItem.PerformClick()
            Assert.Equal("读取配置(&R)", frm.读取配置RToolStripMenuItem.Text)
            Assert.Equal("0", HGM9X00.My.Settings.Languange)
        Finally
            ' The UI culture is restored so that later tests read resources in the invariant
            ' culture.
            Threading.Thread.CurrentThread.CurrentUICulture = Globalization.CultureInfo.InvariantCulture
            EndMain(frm)
        End Try
    End Sub

    ''' <summary>The operators' passwords are typed into the dialog and saved to the settings.</summary>
    <Fact>
    Public Sub OperatorPasswordsAreSaved()
        Dim frm = StartMain("HPM6")
        Try
            Using Ask As New Answerer(DialogResult.OK,
                                      Sub(f)
                                          ' The dialog's boxes are found by control name and
                                          ' filled before OK closes it.
                                          f.Controls("Technician1").Text = "1111"
                                          f.Controls("Technician2").Text = "2222"
                                          f.Controls("Engineer").Text = "3333"
                                      End Sub)
                frm.操作权限ToolStripMenuItem.PerformClick()
                Assert.Equal(1, Ask.Count)
            End Using
            ' OperatePW(0, 0), (0, 1) and (1, 0) hold the Technician1, Technician2 and Engineer
            ' passwords in that order.
            Assert.Equal({"1111", "2222", "3333"}, {HGM9X00.Define.OperatePW(0, 0), HGM9X00.Define.OperatePW(0, 1), HGM9X00.Define.OperatePW(1, 0)})
            Assert.Equal("2222", HGM9X00.My.Settings.Technician2)
            ' On Cancel, the typed "9" must not replace the saved Engineer password.
            Using Ask As New Answerer(DialogResult.Cancel, Sub(f) f.Controls("Engineer").Text = "9")
                frm.操作权限ToolStripMenuItem.PerformClick()
            End Using
            Assert.Equal("3333", HGM9X00.Define.OperatePW(1, 0))
        Finally
            EndMain(frm)
        End Try
    End Sub

    <Fact>
    Public Sub AboutAndSystemToolsGoOn()
        Dim frm = StartMain("HPM6")
        Try
            Using Ask As New Answerer(DialogResult.OK)
                frm.AboutToolStripMenuItem.PerformClick()
                Assert.Equal(1, Ask.Count)
            End Using
            ' The system tools item must return with the window still shown.
            frm.系统工具TToolStripMenuItem.PerformClick()
            Assert.True(frm.Visible)
        Finally
            EndMain(frm)
        End Try
    End Sub

    ''' <summary>TmrAlarm shows the warning pop-up on an alarm and hides it once it clears.</summary>
    <Fact>
    Public Sub AlarmTimerShowsAndHidesTheWarning()
        Dim frm = StartMain("HPM6")
        Try
            NorleNix.Common.AlarmType = NorleNix.Common._AlarmType.警告
            ' The alarm handler is called directly, so the result does not depend on when TmrAlarm
            ' would fire.
            Tick(frm, "TmrAlarm_Tick")
            Assert.True(NorleNix.Common.warnFrm.Visible)
            NorleNix.Common.AlarmType = NorleNix.Common._AlarmType.无报警
            Tick(frm, "TmrAlarm_Tick")
            Assert.False(NorleNix.Common.warnFrm.Visible)
        Finally
            ' The warning form is shared through Common, so it is hidden here even if an assert
            ' failed while it was shown.
            NorleNix.Common.warnFrm.Hide()
            EndMain(frm)
        End Try
    End Sub

    ''' <summary>
    ''' HGM9120's live view: when the link fails, the air temperature and oil pressure readings and
    ''' the breaker and alarm lamps (PictureBox14 to 19) are blanked like the rest.
    ''' </summary>
    <Fact>
    Public Sub Live9120BlanksReadingsAndLampsWhenTheLinkFails()
        Dim frm = StartMain("HGM9120")
        Try
            ' Selecting the second child of the second root opens the 9120 live page, and DoEvents
            ' lets it finish showing.
            frm.TreeView1.SelectedNode = frm.TreeView1.Nodes(1).Nodes(1)
            Application.DoEvents()
            Dim Live = CType(NorleNix.Common.fr, HGM9X00.Frm_实时1_9120)
            ' The page's own timer is stopped so that only the direct calls below refresh it.
            Live.TmrDisplay.Enabled = False
            Dim Lamps = {Live.PictureBox14, Live.PictureBox15, Live.PictureBox16, Live.PictureBox17, Live.PictureBox18, Live.PictureBox19}
            ' A lamp counts as lit when the centre pixel of its image matches the centre pixel of
            ' the lit LED resource.
            Dim Centre = Function(b As Bitmap) b.GetPixel(b.Width \ 2, b.Height \ 2)
            Dim Lit = Function(p As PictureBox) Centre(CType(p.Image, Bitmap)) = Centre(HGM9X00.My.Resources.LED亮)
            HGM9X00.Define.ModConfig(1069) = 1
            HGM9X00.Define.ModConfig(1112) = 1
            ' RealTimeData(108) = 25 is shown as "25°C,77°F", since 25 × 9 / 5 + 32 = 77.
            HGM9X00.Define.RealTimeData(108) = 25
            HGM9X00.Define.RealTimeData(110) = 30
            HGM9X00.Define.RealTimeData(37) = &HFC
            NorleNix.Common.Com_Err = False
            NorleNix.Common.ComData_Err = False
            ' The display handler is called by reflection once with the link healthy and once with
            ' Com_Err raised, to compare the two.
            GetType(HGM9X00.Frm_实时1_9120).GetMethod("TmrDisplay_Tick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Live, {Live, EventArgs.Empty})
            Assert.Equal("25°C,77°F", Live.Label57.Text)
            Assert.All(Lamps, Sub(p) Assert.True(Lit(p)))
            NorleNix.Common.Com_Err = True
            GetType(HGM9X00.Frm_实时1_9120).GetMethod("TmrDisplay_Tick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Live, {Live, EventArgs.Empty})
            Assert.Equal({"- - -", "- - -"}, {Live.Label57.Text, Live.Label58.Text})
            Assert.All(Lamps, Sub(p) Assert.False(Lit(p)))
        Finally
            ' The shared arrays and error flags are reset so that the next test starts from the
            ' values it expects.
            HGM9X00.Define.ModConfig(1069) = 0
            HGM9X00.Define.ModConfig(1112) = 0
            Array.Clear(HGM9X00.Define.RealTimeData, 0, HGM9X00.Define.RealTimeData.Length)
            NorleNix.Common.Com_Err = True
            NorleNix.Common.ComData_Err = True
            EndMain(frm)
        End Try
    End Sub

    ''' <summary>Timer1 opens the TCP links again while TCP/IP is the link.</summary>
    <Fact>
    Public Sub Timer1KeepsTheTcpLinkUp()
        Dim frm = StartMain("HPM6", "TCP/IP")
        Try
            ' The client is cleared while TCP/IP is the link, so that Timer1_Tick has to make a
            ' new one.
            NorleNix.Common.MainIP = "127.0.0.1"
            NorleNix.Common.TCPClient = Nothing
            Tick(frm, "Timer1_Tick")
            Assert.NotNull(NorleNix.Common.TCPClient)
        Finally
            ' The new client may still be connecting, so WaitLinks comes before it is
            ' disconnected.
            WaitLinks()
            NorleNix.Common.TCPClient.DisConnect()
            NorleNix.Common.TCPClient = Nothing
            If NorleNix.Common.TCPClientShow IsNot Nothing Then NorleNix.Common.TCPClientShow.DisConnect()
            NorleNix.Common.TCPClientShow = Nothing
            EndMain(frm)
        End Try
    End Sub

    ''' <summary>PictureBox1 unpins the tree pane; the splitter unfolds it, the window folds it.</summary>
    <Fact>
    Public Sub TreePaneFoldsAndUnfolds()
        Dim frm = StartMain("HPM6")
        Try
            ' The first click unpins the pane: hovering the splitter shows it and entering the
            ' window hides it. After the second click, entering the window leaves it shown.
            Tick(frm, "PictureBox1_Click")
            Assert.False(frm.TreeView1.Visible)
            Tick(frm, "Splitter1_MouseEnter")
            Assert.True(frm.TreeView1.Visible)
            Tick(frm, "FrmMain_MouseEnter")
            Assert.False(frm.TreeView1.Visible)
            Tick(frm, "PictureBox1_Click")
            Assert.True(frm.TreeView1.Visible)
            Tick(frm, "FrmMain_MouseEnter")
            Assert.True(frm.TreeView1.Visible)
        Finally
            EndMain(frm)
        End Try
    End Sub

End Class
