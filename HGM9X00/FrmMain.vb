Imports NorleNix.Public
Imports NorleNix.Comm
Imports UserControl.UserControlChart
Imports UserControl
Imports System.IO.Ports
Imports HGM9X00.Comm
Imports System.Threading
Imports System.Net.Sockets
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.DateAndTime


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TmrAlarm As System.Windows.Forms.Timer
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar2 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TLSBtnCancel As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ComboBoxMain As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ComboBoxShow As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents IpAddr1 As UserControl.IpAddr
    Friend WithEvents 比较ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 仅保存PLCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开PLCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 波特率ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BitsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 停止位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BitsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HPM6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HPM6PPUToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HPM6ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HPM6PPUToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 是否加密通讯ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 不加密ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 加密ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel

#Region "定义变量"

    Dim LFlag As Boolean = False
    Dim PNodeIndex As Integer
    Dim ChildIndex As Integer


    '判定电控报警
    Dim NetErr As Boolean = False
    ''' <summary>
    ''' This field initializer runs when FrmMain is constructed, after the base constructor and
    ''' before InitializeComponent. Each FrmMain gets its own instance.
    ''' </summary>
    Dim tempWarnfr As New NorleNix.FrmWarning

   
    Dim sumCount As Integer
    Dim ShowCom As Boolean = False

    ''' <summary>
    ''' This is a System.Timers.Timer, not a Windows Forms timer. Unless SynchronizingObject is set,
    ''' its Elapsed event fires on a thread-pool thread, so handlers must marshal to the UI thread
    ''' with Invoke before touching controls.
    ''' </summary>
    Public WithEvents TimerLoop As New System.Timers.Timer
    Private TimerLoop_Flag As Boolean
    Private IPbytes() As Byte
    ''' <summary>
    ''' The socket is not added to components, so the Dispose override below does not close it. The
    ''' same holds for TimerLoop.
    ''' </summary>
    Private Receive As UdpClient


    ''' <summary>
    ''' Declared without an As clause, so its type is Object. Arithmetic and comparisons on it are
    ''' late-bound.
    ''' </summary>
    Private count = 0


    Public SplitState As Boolean = True
    Dim SplitRefresh As Boolean = False

    Private TreeFix As Boolean = True


#End Region

    ''' <summary>
    ''' InitializeComponent must come before any use of the control fields. By this point, field
    ''' initializers such as TimerLoop and tempWarnfr have already run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region "启动"

    ''' <summary>
    ''' The start: settings into InitValue, the main window's controls handed to NorleNix.Common
    ''' (the pages of the models write to them), the serial port, the link lists, the language and
    ''' encryption ticks, the model's controller and tree, then the timers.
    ''' </summary>
    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Common.ReadInitValue()
        NorleNix.Common.Frm_MDI = Me
        NorleNix.Common.ProgressBar = ToolStripProgressBar1
        NorleNix.Common.ProgressBarFont = ToolStripProgressBar2
        NorleNix.Common.BtnCancel = TLSBtnCancel
        NorleNix.Common.MainMenu = MenuStrip
        NorleNix.Common.MainTool = ToolStrip
        NorleNix.Common.TopLable = Label1
        NorleNix.Common.ToolStripStatusLabel4 = ToolStripStatusLabel4
        NorleNix.Common.ToolStripStatusLabel7 = ToolStripStatusLabel7
        NorleNix.Common.warnFrm = tempWarnfr
        NorleNix.Common.COM = New System.IO.Ports.SerialPort
        NorleNix.Common.COM.BaudRate = NorleNix.Common.ComBit
        NorleNix.Common.isEncrypted = My.Settings.Encrypted
        NorleNix.Common.Language = CInt(InitValue(1))

        LoadPorts()
        ToolStripSplitButton1.SelectedItem = CStr(NorleNix.Common.ComBit)
        ToolStripMenuItem3.Checked = (NorleNix.Common.ComStop = 1)
        ToolStripMenuItem4.Checked = (NorleNix.Common.ComStop = 2)
        加密ToolStripMenuItem.Checked = NorleNix.Common.isEncrypted
        不加密ToolStripMenuItem.Checked = Not NorleNix.Common.isEncrypted
        If CInt(InitValue(1)) <> 0 Then
            Common.changeLanguage(LanguageName(CInt(InitValue(1))), Me)
        End If
        LanguageTicks()
        LoadModel()

        TmrMain.Enabled = True
        TmrAlarm.Enabled = True
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Culture of each InitValue(1) language, as LanguageHelper takes it.
    ''' </summary>
    Private Function LanguageName(ByVal lan As Integer) As String
        Select Case lan
            Case 1 : Return "en-US"
            Case 2 : Return "zh-TW"
            Case Else : Return "zh-CN"
        End Select
    End Function

    Private Sub LanguageTicks()
        简体中文ToolStripMenuItem.Checked = (CInt(InitValue(1)) = 0)
        英文EnglishToolStripMenuItem.Checked = (CInt(InitValue(1)) = 1)
        繁体中文ToolStripMenuItem1.Checked = (CInt(InitValue(1)) = 2)
    End Sub

    ''' <summary>
    ''' Creates the controller of the model in InitValue(0) and builds its tree: HPM6 and HPM6-PPU
    ''' through their classes, the HGM9xxx family through Common.SetCurrentControl and the tree
    ''' builder of the model. The pages and the link state of the model before are gone first.
    ''' </summary>
    Private Sub LoadModel()
        For Each Page As Form In Me.MdiChildren
            Page.Close()
        Next
        NorleNix.Common.MainConn = False
        NorleNix.Common.ShowConn = False
        NorleNix.Common.UsbConn = 0
        Select Case InitValue(0)
            Case "HPM6"
                Define.CurrentContr = New HPM6.HPM6(InitValue(0), True)
                Define.CurrentContr.LoadTree(TreeView1)
            Case "HPM6-PPU"
                Define.CurrentContr = New HPM6_PPU.HPM6_PPU(InitValue(0), True)
                Define.CurrentContr.LoadTree(TreeView1)
            Case Else
                Define.CurrentContr = Nothing
                Common.SetCurrentControl()
                LoadHGMTree()
        End Select
        Me.Text = InitValue(0) + "  V" & Application.ProductVersion
        ShowLink()
    End Sub

#End Region

#Region "文件"

    ''' <summary>
    ''' A new configuration of the model: its controller is created afresh with its tree.
    ''' </summary>
    Private Sub NewConfig(ByVal ControlName As String)
        InitValue(0) = ControlName
        LoadModel()
        ToolStripTextBox4.Text = ""
        ToolStripTextBox4.Visible = False
        ToolStripLabel4.Visible = False
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        NewConfig(InitValue(0))
    End Sub

    Private Sub HPM6ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HPM6ToolStripMenuItem.Click, HPM6ToolStripMenuItem1.Click
        NewConfig("HPM6")
    End Sub

    Private Sub HPM6PPUToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HPM6PPUToolStripMenuItem.Click, HPM6PPUToolStripMenuItem1.Click
        NewConfig("HPM6-PPU")
    End Sub

    ''' <summary>
    ''' Saves to the file shown in the toolbar, or asks for one when none is open yet.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click, SaveToolStripButton.Click
        If ToolStripTextBox4.Text = "" Then
            另存为ToolStripMenuItem_Click(sender, e)
        Else
            SaveConfigFile(ToolStripTextBox4.Text)
        End If
    End Sub

    Private Sub 另存为ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 另存为ToolStripMenuItem.Click
        If Not HasController() Then Exit Sub
        Using dlg As New SaveFileDialog()
        dlg.Filter = "config.hgm|*.hgm"
        If dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            SaveConfigFile(dlg.FileName)
        End If
        End Using
    End Sub

    ''' <summary>
    ''' Writes the configuration through the controller's SaveFile and shows the file in the
    ''' toolbar.
    ''' </summary>
    Private Sub SaveConfigFile(ByVal FileName As String)
        If Not HasController() Then Exit Sub
        If Define.CurrentContr.SaveFile(FileName) Then
            ToolStripTextBox4.Text = FileName
            ToolStripTextBox4.Visible = True
            ToolStripLabel4.Visible = True
        Else
            MsgBox(IIf(InitValue(1) = 1, "Saving failed!", IIf(InitValue(1) = 2, "保存失敗！", "保存失败！")), MsgBoxStyle.Exclamation, Common.Info(ParaSet.info_Text.提示))
        End If
    End Sub

    ''' <summary>
    ''' The file, save and PLC jobs need the controller of HPM6 or HPM6-PPU; with none it says so.
    ''' </summary>
    Private Function HasController() As Boolean
        If Define.CurrentContr Is Nothing Then
            MsgBox(IIf(InitValue(1) = 1, "Please create or open an HPM6 / HPM6-PPU configuration first!", IIf(InitValue(1) = 2, "請先新建或打開HPM6/HPM6-PPU配置！", "请先新建或打开HPM6/HPM6-PPU配置！")), MsgBoxStyle.Exclamation, Common.Info(ParaSet.info_Text.提示))
            Return False
        End If
        Return True
    End Function

    Private Sub ToolStripTextBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox4.Click
        ToolStripTextBox4.SelectAll()
    End Sub

    Private Sub 打开PLCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开PLCToolStripMenuItem.Click
        If Not HasController() Then Exit Sub
        Using dlg As New OpenFileDialog()
        dlg.Filter = "PLC(*.plc)|*.plc"
        If dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If Not Define.CurrentContr.LoadPLC(dlg.FileName) Then
                MsgBox(Common.Info(ParaSet.info_Text.文件类型错误), MsgBoxStyle.Exclamation, Common.Info(ParaSet.info_Text.提示))
            End If
        End If
        End Using
    End Sub

    Private Sub 仅保存PLCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 仅保存PLCToolStripMenuItem.Click
        If Not HasController() Then Exit Sub
        Using dlg As New SaveFileDialog()
        dlg.Filter = "PLC(*.plc)|*.plc"
        If dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If Not Define.CurrentContr.SavePLC(dlg.FileName) Then
                MsgBox(IIf(InitValue(1) = 1, "Saving failed!", IIf(InitValue(1) = 2, "保存失敗！", "保存失败！")), MsgBoxStyle.Exclamation, Common.Info(ParaSet.info_Text.提示))
            End If
        End If
        End Using
    End Sub

#End Region

#Region "连接"

    ''' <summary>
    ''' The links: the machine's serial ports, then USB, TCP/IP and Cloud, in the Port menu and the
    ''' toolbar, with the link of InitValue(2) ticked.
    ''' </summary>
    Private Sub LoadPorts()
        Dim Ports As New List(Of String)(System.IO.Ports.SerialPort.GetPortNames())
        Ports.Sort()
        Ports.AddRange(New String() {"USB", "TCP/IP", "Cloud"})
        ShowCom = True
        端口UToolStripMenuItem.DropDownItems.Clear()
        ToolStripTextBox3.Items.Clear()
        For Each PortName As String In Ports
            Dim Item As New ToolStripMenuItem(PortName)
            Item.Checked = (PortName = InitValue(2))
            端口UToolStripMenuItem.DropDownItems.Add(Item)
            ToolStripTextBox3.Items.Add(PortName)
        Next
        ToolStripTextBox3.SelectedItem = InitValue(2)
        ShowCom = False
    End Sub

    ''' <summary>
    ''' Takes PortName as the link (InitValue(2)) and opens it through Common.OpenCom.
    ''' </summary>
    Private Sub SelectPort(ByVal PortName As String)
        If PortName = "" Then Exit Sub
        InitValue(2) = PortName
        ShowCom = True
        For Each Item As ToolStripItem In 端口UToolStripMenuItem.DropDownItems
            CType(Item, ToolStripMenuItem).Checked = (Item.Text = PortName)
        Next
        ToolStripTextBox3.SelectedItem = PortName
        ShowCom = False
        ' The link found on the port left behind is not this port's.
        NorleNix.Common.MainConn = False
        NorleNix.Common.UsbConn = 0
        Common.OpenCom()
        ShowLink()
    End Sub

    Private Sub 端口UToolStripMenuItem_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles 端口UToolStripMenuItem.DropDownItemClicked
        SelectPort(e.ClickedItem.Text)
    End Sub

    Private Sub ToolStripTextBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox3.SelectedIndexChanged
        If ShowCom Then Exit Sub
        SelectPort(ToolStripTextBox3.Text)
    End Sub

    ''' <summary>
    ''' Connect: the port list is read again and the link opened.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        LoadPorts()
        Common.OpenCom()
        ShowLink()
    End Sub

    ''' <summary>
    ''' Baud rate of the serial link (ComBit), from the menu or the toolbar.
    ''' </summary>
    Private Sub SetBaudRate(ByVal Baud As UShort)
        NorleNix.Common.ComBit = Baud
        NorleNix.Common.ComChangeFlag = True
        If NorleNix.Common.COM IsNot Nothing Then NorleNix.Common.COM.BaudRate = Baud
        ToolStripMenuItem2.Checked = (Baud = 9600)
        BitsToolStripMenuItem.Checked = (Baud = 19200)
        BitsToolStripMenuItem1.Checked = (Baud = 38400)
        BitsToolStripMenuItem2.Checked = (Baud = 57600)
        ShowCom = True
        ToolStripSplitButton1.SelectedItem = CStr(Baud)
        ShowCom = False
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        SetBaudRate(9600)
    End Sub

    Private Sub BitsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BitsToolStripMenuItem.Click
        SetBaudRate(19200)
    End Sub

    Private Sub BitsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BitsToolStripMenuItem1.Click
        SetBaudRate(38400)
    End Sub

    Private Sub BitsToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BitsToolStripMenuItem2.Click
        SetBaudRate(57600)
    End Sub

    Private Sub ToolStripSplitButton1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.SelectedIndexChanged
        If ShowCom Then Exit Sub
        SetBaudRate(CUShort(ToolStripSplitButton1.Text))
    End Sub

    ''' <summary>
    ''' Stop bits of the serial link (ComStop).
    ''' </summary>
    Private Sub SetStopBits(ByVal StopBits As UShort)
        NorleNix.Common.ComStop = StopBits
        NorleNix.Common.ComChangeFlag = True
        If NorleNix.Common.COM IsNot Nothing Then NorleNix.Common.COM.StopBits = IIf(StopBits = 2, IO.Ports.StopBits.Two, IO.Ports.StopBits.One)
        ToolStripMenuItem3.Checked = (StopBits = 1)
        ToolStripMenuItem4.Checked = (StopBits = 2)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        SetStopBits(1)
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        SetStopBits(2)
    End Sub

    Private Sub 加密ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 加密ToolStripMenuItem.Click
        NorleNix.Common.isEncrypted = True
        加密ToolStripMenuItem.Checked = True
        不加密ToolStripMenuItem.Checked = False
    End Sub

    Private Sub 不加密ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 不加密ToolStripMenuItem.Click
        NorleNix.Common.isEncrypted = False
        加密ToolStripMenuItem.Checked = False
        不加密ToolStripMenuItem.Checked = True
    End Sub

    ''' <summary>
    ''' The address typed in IpAddr1 joins the lists of main and display addresses.
    ''' </summary>
    Private Sub ComboBoxMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMain.Click, ComboBoxMain.DropDown
        Dim Ip As String = IpAddr1.IpAddress
        If Not ComboBoxMain.Items.Contains(Ip) Then ComboBoxMain.Items.Add(Ip)
        If Not ComboBoxShow.Items.Contains(Ip) Then ComboBoxShow.Items.Add(Ip)
    End Sub

    ''' <summary>
    ''' The main controller's address (MainIP); the TCP link is opened again to it.
    ''' </summary>
    Private Sub ComboBoxMain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMain.SelectedIndexChanged
        NorleNix.Common.MainIP = ComboBoxMain.Text
        If NorleNix.Common.TCPClient IsNot Nothing Then
            NorleNix.Common.TCPClient.DisConnect()
            NorleNix.Common.TCPClient = Nothing
        End If
        If InitValue(2) = "TCP/IP" Then Common.OpenTCP(0)
        ShowLink()
    End Sub

    ''' <summary>
    ''' The display's address (ShowIP); the TCP link to it is opened again.
    ''' </summary>
    Private Sub ComboBoxShow_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxShow.SelectedIndexChanged
        NorleNix.Common.ShowIP = ComboBoxShow.Text
        If NorleNix.Common.TCPClientShow IsNot Nothing Then
            NorleNix.Common.TCPClientShow.DisConnect()
            NorleNix.Common.TCPClientShow = Nothing
        End If
        ' OpenTCP opens the display only while the main client is not connected.
        If InitValue(2) = "TCP/IP" Then
            NorleNix.Common.TCPClientShow = New NorleNix.ModbusTCP(NorleNix.Common.ShowIP, 502)
            NorleNix.Common.TCPClientShow.Connect()
        End If
        ShowLink()
    End Sub

    ''' <summary>
    ''' The link and its state in the status bar; the address fields show only for TCP/IP.
    ''' </summary>
    Private Sub ShowLink()
        Dim TCP As Boolean = (InitValue(2) = "TCP/IP")
        ToolStripLabel1.Visible = TCP
        ComboBoxMain.Visible = TCP
        ToolStripLabel2.Visible = TCP
        ComboBoxShow.Visible = TCP
        ToolStripLabel6.Visible = TCP
        IpAddr1.Visible = TCP
        ToolStripStatusLabel2.Text = InitValue(2) & IIf(TCP, " " & NorleNix.Common.MainIP, "")
        Dim Conn As Boolean = False
        If Define.CurrentContr IsNot Nothing Then
            Conn = Define.CurrentContr.IsConn()
        Else
            Conn = Not (NorleNix.Common.Com_Err Or NorleNix.Common.ComData_Err)
        End If
        If InitValue(1) = 1 Then
            ToolStripStatusLabel3.Text = IIf(Conn, "Connected", "Not connected")
        ElseIf InitValue(1) = 2 Then
            ToolStripStatusLabel3.Text = IIf(Conn, "已連接", "未連接")
        Else
            ToolStripStatusLabel3.Text = IIf(Conn, "已连接", "未连接")
        End If
    End Sub

    ''' <summary>
    ''' Read, write and compare are served by the controller's work cycle (TmrMain) once their
    ''' ComCmd flag is set; the progress bar shows meanwhile (the cancel button only while a write
    ''' runs: the write loops show it, read CancelFlag and hide it). With no link the program says
    ''' so.
    ''' </summary>
    Private Function CanTransfer(Optional ByVal QXLX As Common._QXLX = Common._QXLX.读配置) As Boolean
        If Define.CurrentContr Is Nothing Then Return False
        If NorleNix.Common.ComStyle = 4 AndAlso Not Common.PDQX(QXLX) Then
            MsgBox(IIf(InitValue(1) = 1, "No permission from the cloud server!", IIf(InitValue(1) = 2, "雲服務器未授權！", "云服务器未授权！")), MsgBoxStyle.Exclamation, Common.Info(ParaSet.info_Text.提示))
            Return False
        End If
        If Not Define.CurrentContr.IsConn() Then
            MsgBox(IIf(InitValue(1) = 1, "Not connected to the controller!", IIf(InitValue(1) = 2, "未連接控制器！", "未连接控制器！")), MsgBoxStyle.Exclamation, Common.Info(ParaSet.info_Text.提示))
            Return False
        End If
        NorleNix.Common.CancelFlag = False
        ToolStripProgressBar1.Value = 0
        ToolStripProgressBar1.Visible = True
        Return True
    End Function

    Private Sub 读取配置RToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 读取配置RToolStripMenuItem.Click, TLSBtn_ReadConfig.Click
        If Define.CurrentContr Is Nothing Then
            ReadHGMConfig()
        ElseIf CanTransfer() Then
            NorleNix.Common.ComCmd.RConfig = True
        End If
    End Sub

    Private Sub 写入配置WToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 写入配置WToolStripMenuItem.Click, TLSBtn_WriteConfig.Click
        If Define.CurrentContr Is Nothing Then
            WriteHGMPLC()
        ElseIf CanTransfer(Common._QXLX.写配置) Then
            NorleNix.Common.ComCmd.WConfig = True
        End If
    End Sub

    Private Sub 比较ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 比较ToolStripMenuItem.Click
        If CanTransfer() Then
            NorleNix.Common.ComCmd.CompareConfig = True
        End If
    End Sub

    Private Sub TLSBtnCancel_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TLSBtnCancel.ButtonClick
        NorleNix.Common.CancelFlag = True
    End Sub

    Private Sub TLSBtnCancel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TLSBtnCancel.MouseEnter
        TLSBtnCancel.ForeColor = Color.Red
    End Sub

    Private Sub TLSBtnCancel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TLSBtnCancel.MouseLeave
        TLSBtnCancel.ForeColor = SystemColors.ControlText
    End Sub

#End Region

#Region "选项 帮助"

    ''' <summary>
    ''' Switches FrmMain, its pages and the tree to language lan (0 simplified Chinese, 1 English,
    ''' 2 traditional Chinese) and saves the setting.
    ''' </summary>
    Private Sub SetLanguage(ByVal lan As Integer)
        InitValue(1) = lan
        NorleNix.Common.Language = lan
        Common.changeLanguage(LanguageName(lan), Me)
        LanguageTicks()
        If Define.CurrentContr IsNot Nothing Then
            Define.CurrentContr.LoadTree(TreeView1)
        Else
            LoadHGMTree()
        End If
        If ToolStripLabel4.Visible Then ToolStripLabel4.Text = IIf(InitValue(1) = 1, "Config File:", "配置文件：")
        ShowLink()
        Common.SaveConfig()
    End Sub

    Private Sub 简体中文ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 简体中文ToolStripMenuItem.Click
        SetLanguage(NorleNix.Common._Language.简体中文)
    End Sub

    Private Sub 英文EnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 英文EnglishToolStripMenuItem.Click
        SetLanguage(NorleNix.Common._Language.英文)
    End Sub

    Private Sub 繁体中文ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 繁体中文ToolStripMenuItem1.Click
        SetLanguage(NorleNix.Common._Language.繁体中文)
    End Sub

    ''' <summary>
    ''' The operators' passwords (Technician1, Technician2, Engineer), kept in OperatePW and saved
    ''' to the settings.
    ''' </summary>
    Private Sub 操作权限ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 操作权限ToolStripMenuItem.Click
        Dim frm As New Form
        Dim Names() As String = {"Technician1", "Technician2", "Engineer"}
        Dim Boxes(2) As TextBox
        frm.Text = 操作权限ToolStripMenuItem.Text
        frm.FormBorderStyle = FormBorderStyle.FixedDialog
        frm.StartPosition = FormStartPosition.CenterParent
        frm.MinimizeBox = False
        frm.MaximizeBox = False
        frm.ClientSize = New Size(280, 140)
        For i As Integer = 0 To 2
            Dim lbl As New Label
            lbl.Text = Names(i)
            lbl.SetBounds(12, 15 + i * 30, 90, 20)
            Boxes(i) = New TextBox
            Boxes(i).Name = Names(i)
            Boxes(i).UseSystemPasswordChar = True
            Boxes(i).SetBounds(110, 12 + i * 30, 155, 20)
            frm.Controls.Add(lbl)
            frm.Controls.Add(Boxes(i))
        Next
        Boxes(0).Text = OperatePW(0, 0)
        Boxes(1).Text = OperatePW(0, 1)
        Boxes(2).Text = OperatePW(1, 0)
        Dim BtnOK As New Button
        BtnOK.Text = "OK"
        BtnOK.DialogResult = Windows.Forms.DialogResult.OK
        BtnOK.SetBounds(110, 105, 75, 25)
        Dim BtnCancel As New Button
        BtnCancel.Text = TLSBtnCancel.Text
        BtnCancel.DialogResult = Windows.Forms.DialogResult.Cancel
        BtnCancel.SetBounds(190, 105, 75, 25)
        frm.Controls.Add(BtnOK)
        frm.Controls.Add(BtnCancel)
        frm.AcceptButton = BtnOK
        frm.CancelButton = BtnCancel
        If frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            OperatePW(0, 0) = Boxes(0).Text
            OperatePW(0, 1) = Boxes(1).Text
            OperatePW(1, 0) = Boxes(2).Text
            Common.SaveConfig()
        End If
        frm.Dispose()
    End Sub

    Private Sub 系统工具TToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 系统工具TToolStripMenuItem.Click
        NorleNix.Common.OpeniGMP6()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox(Application.ProductName & vbCrLf & "V" & Application.ProductVersion, MsgBoxStyle.Information, AboutToolStripMenuItem.Text.Replace("&", "").Replace("...", ""))
    End Sub

#End Region

#Region "定时器"

    ''' <summary>
    ''' One step of the controller's work cycle; the timer waits while the step runs, since the
    ''' link pumps messages.
    ''' </summary>
    Private Sub TmrMain_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrMain.Tick
        TmrMain.Enabled = False
        Try
            If Define.CurrentContr Is Nothing Then
                HGM_Cycle()
            Else
                Define.CurrentContr.Main_Cycle()
            End If
        Finally
            TmrMain.Enabled = True
        End Try
        ' A language picked in a controller's dialog (the terms of use) is the program's.
        If NorleNix.Common.Language <> CInt(InitValue(1)) Then SetLanguage(NorleNix.Common.Language)
        count += 1
        If count >= 10 Then
            count = 0
            ShowLink()
        End If
    End Sub

    ''' <summary>
    ''' Shows the warning pop-up when an alarm comes up; FrmWarning hides itself once it clears.
    ''' </summary>
    Private Sub TmrAlarm_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrAlarm.Tick
        If NorleNix.Common.AlarmType <> NorleNix.Common._AlarmType.无报警 Then
            If Not NetErr And Not NorleNix.Common.warnFrmShow Then
                tempWarnfr.Show(Me)
            End If
            NetErr = True
        Else
            NetErr = False
            If NorleNix.Common.warnFrmShow Then tempWarnfr.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the TCP links up (OpenTCP opens a dropped one again).
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If InitValue(2) = "TCP/IP" And Not NorleNix.Common.Com_Hold Then
            Common.OpenTCP(0)
        End If
    End Sub

#End Region

#Region "导航栏"

    ''' <summary>
    ''' PictureBox1 pins the tree pane open or lets it fold away; a folded pane unfolds while the
    ''' pointer is on the splitter and folds again when it comes back to the window.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        TreeFix = Not TreeFix
        SetTreeShow(TreeFix)
    End Sub

    Private Sub SetTreeShow(ByVal Show As Boolean)
        SplitState = Show
        TreeView1.Visible = Show
        SplitRefresh = True
        Splitter1.Invalidate()
    End Sub

    Private Sub PictureBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter
        PictureBox1.BackColor = SystemColors.ControlDark
        If InitValue(1) = 1 Then
            ToolTip1.SetToolTip(PictureBox1, IIf(TreeFix, "Fold the navigation pane", "Pin the navigation pane"))
        Else
            ToolTip1.SetToolTip(PictureBox1, IIf(TreeFix, "隐藏导航栏", "固定导航栏"))
        End If
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.BackColor = SystemColors.Control
    End Sub

    Private Sub Splitter1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Splitter1.MouseEnter
        If Not TreeFix And Not SplitState Then SetTreeShow(True)
    End Sub

    Private Sub FrmMain_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        If Not TreeFix And SplitState Then SetTreeShow(False)
    End Sub

    ''' <summary>
    ''' Draws the fold mark on the splitter: pointing left while the pane is open, right while it
    ''' is folded.
    ''' </summary>
    Private Sub Splitter1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Splitter1.Paint
        Dim y As Integer = Splitter1.Height \ 2
        Dim w As Integer = Splitter1.Width
        Dim Pts() As Point
        If SplitState Then
            Pts = New Point() {New Point(w - 1, y - 6), New Point(0, y), New Point(w - 1, y + 6)}
        Else
            Pts = New Point() {New Point(0, y - 6), New Point(w - 1, y), New Point(0, y + 6)}
        End If
        e.Graphics.FillPolygon(SystemBrushes.ControlDarkDark, Pts)
        SplitRefresh = False
    End Sub

    ''' <summary>
    ''' Keeps the warning pop-up at the lower right of the window.
    ''' </summary>
    Private Sub FrmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Splitter1.Invalidate()
        If NorleNix.Common.warnFrmShow Then
            tempWarnfr.Location = New Point(Me.Left + Me.Width - tempWarnfr.Width - 30, Me.Top + Me.Height - Me.ClientSize.Height)
        End If
    End Sub

#End Region


#Region "HGM9xxx"

    ''' <summary>
    ''' The tree of the HGM model in InitValue(0), from the builder written for it.
    ''' </summary>
    Private Sub LoadHGMTree()
        Select Case InitValue(0)
            Case "HGM9510", "HGM9520", "HGM9530", "HGM9540"
                HGM9000_9510_20()
            Case "HGM9610", "HGM9620"
                HGM9000_9610_20()
            Case "HGM9560"
                HGM9000_9560()
            Case "HGM9580"
                HGM9000_9580()
            Case "HGM9310MPU(CAN)", "HGM9320MPU(CAN)"
                HGM9000_9300MPU()
            Case "HGM9120"
                HGM9000_9120()
            Case Else
                TreeView1.Nodes.Clear()
        End Select
        TreeView1.ExpandAll()
    End Sub

    ''' <summary>
    ''' The nodes of an HGM tree open their page: Remote Control the front panel, the status node
    ''' the live view, PLC the ladder editor (with its function and output editors). Nodes with
    ''' no page stay as they are.
    ''' </summary>
    Private Sub HGMTreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)
        If e.Node.Parent Is Nothing Then Exit Sub
        Dim Page As Form = Nothing
        If e.Node.Name = "PLC" Then
            Page = Frm_PLC.DefaultInstance
        ElseIf e.Node.Parent.Index = 1 Then
            Select Case e.Node.Index
                Case 0
                    Page = If(InitValue(0) = "HGM9120", CType(My.Forms.Frm_面板9120, Form), My.Forms.Frm_面板)
                Case 1
                    Page = If(InitValue(0) = "HGM9120", CType(My.Forms.Frm_实时1_9120, Form), My.Forms.Frm_实时1)
            End Select
        End If
        If Page Is Nothing Then Exit Sub
        Page.MdiParent = Me
        Page.WindowState = FormWindowState.Maximized
        Page.Show()
        Page.Activate()
        NorleNix.Common.fr = Page
        Label1.Text = e.Node.Text
    End Sub

    ''' <summary>
    ''' Reads the HGM configuration (and its PLC, for the models that have one) through
    ''' Common.ReadModConfig.
    ''' </summary>
    Private Sub ReadHGMConfig()
        NorleNix.Common.ComCmd.RConfig = True
        ToolStripProgressBar1.Value = 0
        ToolStripProgressBar1.Visible = True
        Dim Ok As Boolean = Common.ReadModConfig()
        NorleNix.Common.ComCmd.RConfig = False
        ToolStripProgressBar1.Visible = False
        If Ok Then
            PageValues(True)
        Else
            NotConnected()
        End If
    End Sub

    Private Sub NotConnected()
        MsgBox(IIf(InitValue(1) = 1, "Not connected to the controller!", IIf(InitValue(1) = 2, "未連接控制器！", "未連接控制器！")), MsgBoxStyle.Exclamation, Common.Info(ParaSet.info_Text.提示))
    End Sub

    ''' <summary>
    ''' The page shown (the PLC editor) takes up what was read (Read) or keeps its edits: its
    ''' EnabledChanged reads or writes its values as HPM6's ReadValueFlag says.
    ''' </summary>
    Private Sub PageValues(ByVal Read As Boolean)
        Dim Page As Form = NorleNix.Common.fr
        If Page Is Nothing OrElse Page.IsDisposed OrElse Not Page.Visible Then Exit Sub
        HPM6.Define_HPM6.ReadValueFlag = Read
        Page.Enabled = False
        Page.Enabled = True
        HPM6.Define_HPM6.ReadValueFlag = False
    End Sub

    ''' <summary>
    ''' Writes the HGM model's PLC (the editor's) through Mod_PLCReadWrite.WritePLCData, once
    ''' confirmed, over the link opened first as ReadModConfig does.
    ''' </summary>
    Private Sub WriteHGMPLC()
        If MsgBox(写入配置WToolStripMenuItem.Text.Replace("(&W)", "").Replace("&", "") & "?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, Common.Info(ParaSet.info_Text.提示)) <> MsgBoxResult.Ok Then Exit Sub
        PageValues(False)
        ToolStripProgressBar1.Visible = True
        Dim Ok As Boolean = Common.OpenCom() AndAlso Mod_PLCReadWrite.WritePLCData()
        ToolStripProgressBar1.Visible = False
        If Not Ok Then NotConnected()
    End Sub

    ''' <summary>
    ''' The work cycle of the HGM9xxx models (TmrMain), served while one of their pages is open:
    ''' a panel key's command (function 5), the mode configuration (ReadModConfig), else the
    ''' monitor words (function 4 from JianKongAddr) into RealTimeData.
    ''' </summary>
    Private Sub HGM_Cycle()
        If NorleNix.Common.Com_Hold Then Exit Sub
        Dim PageOpen As Boolean = False
        For Each Page As Form In Me.MdiChildren
            If TypeOf Page Is Frm_面板 OrElse TypeOf Page Is Frm_面板9120 OrElse TypeOf Page Is Frm_实时1 OrElse TypeOf Page Is Frm_实时1_9120 Then PageOpen = True
        Next
        If Not PageOpen Then Exit Sub
        If NorleNix.Common.Com_Err AndAlso Not Common.OpenCom() Then Exit Sub
        If NorleNix.Common.ComCmd.RemoteControl <> 0 Then
            Common.ReadWriteData(NorleNix.Common.ModAddr, 5, NorleNix.Common.ComCmd.RemoteControl, &HFF00)
            NorleNix.Common.ComCmd.RemoteControl = 0
        ElseIf NorleNix.Common.ComCmd.RModeConfig And RealTimeData(170) <> 0 Then
            If Common.ReadModConfig() Then NorleNix.Common.ComCmd.RModeConfig = False
        ElseIf Common.ReadWriteData(NorleNix.Common.ModAddr, 4, Mod_ComProtocol.JianKongAddr, 214) Then
            Array.Copy(NorleNix.Common.InData, RealTimeData, 214)
        End If
    End Sub

    Private Sub 打印PToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打印PToolStripMenuItem.Click
        Select Case InitValue(0)
            Case "HGM9560"
                HGM9560.PrintConfig()
            Case "HGM9580"
                HGM9580.PrintConfig()
        End Select
    End Sub

#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' components stays Nothing when the designer created no components. When disposing is
            ' False the call comes from the finalizer, and managed objects must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
