Imports System.Xml
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Tests")>
''' <summary>
''' The HPM6-PPU controller as FrmMain drives it: the tree of its pages, the page shown, its work
''' cycle (WorkMain_HPM6_PPU) and its configuration file (.hgm, XML).
''' </summary>
Public Class HPM6_PPU
    Inherits NorleNix.Common

    Public Const ConName As String = "HPM6-PPU"

    ''' <summary>A page of the tree: the form's type name and the page number it reads.</summary>
    Private Structure PageDef
        Public TypeName As String
        Public Num As Integer
        Public Sub New(ByVal t As String, Optional ByVal n As Integer = 0)
            TypeName = t
            Num = n
        End Sub
    End Structure

    Private ReadOnly Pages As New Dictionary(Of String, PageDef)

    Public Sub New(ByVal Name As String, ByVal Flag As Boolean)
        NorleNix.Common.ContrConfigName = Name
        ParaSet_HPM6_PPU.InitTables()
        Initvalue_HPM6_PPU.SetInitvalue()
        FillBigConfigList()
        Mod_PLCReadWrite.InitPLC()
        PLC_Define.InitPLCAlarmStr()
        WorkNum = 1
        NorleNix.Common.ComCmd = New NorleNix.Common.Cmd
        RefreshPage()
    End Sub

    ''' <summary>
    ''' The page shown reads its blocks again (re-enabled with ReadValueFlag set), so that its
    ''' FormClosing does not put the values it showed before over new or loaded ones.
    ''' </summary>
    Private Shared Sub RefreshPage()
        If NorleNix.Common.fr Is Nothing OrElse NorleNix.Common.fr.IsDisposed OrElse Not NorleNix.Common.fr.Visible Then Exit Sub
        ReadValueFlag = True
        NorleNix.Common.fr.Enabled = False
        NorleNix.Common.fr.Enabled = True
        ReadValueFlag = False
    End Sub

    Private Shared Sub FillBigConfigList()
        BigConfigList.Clear()
        BigConfigList.AddRange(New BigConfig() {BigConfig_1000, BigConfig_1150, BigConfig_1350, BigConfig_1600, BigConfig_1650,
            BigConfig_1800, BigConfig_1950, BigConfig_2050, BigConfig_2100, BigConfig_2200, BigConfig_2400, BigConfig_2600,
            BigConfig_2700, Bigconfig_2900, BigConfig_3000, BigConfig_4000, BigConfig_4100, BigConfig_4200, BigConfig_4300,
            BigConfig_4400, BigConfig_4500, BigConfig_4600, BigConfig_4680, BigConfig_4800, BigConfig_5000, BigConfig_5500,
            BigConfig_6000, BigConfig_6100, BigConfig_9500, BigConfig_10000, BigConfig_20000})
    End Sub

#Region "树"
    ''' <summary>
    ''' Nodes(0) configuration (its first child the module page), Nodes(1) monitoring, Nodes(2)
    ''' calibration, in the language chosen. Each page node's Name keys Pages.
    ''' </summary>
    Public Overrides Sub LoadTree(ByRef TV As System.Windows.Forms.TreeView)
        Dim L As Integer = NorleNix.Common.Language
        Dim T = Function(c As String, tw As String, en As String) If(L = 0, c, If(L = 2, tw, en))
        Pages.Clear()
        TV.BeginUpdate()
        TV.Nodes.Clear()
        Dim root As TreeNode = TV.Nodes.Add("Config", T("模块配置", "模塊配置", "Module"))
        Add(root, "Net", T("模块设置", "模塊設置", "Module"), "Frm_Net")
        Add(root, "Gen", T("发电机设置", "發電機設置", "Generator"), "Frm_Gen")
        Add(root, "Load", T("负载设置", "負載設置", "Load"), "Frm_Load")
        Add(root, "PowerProt", T("功率保护", "功率保護", "Power Protection"), "Frm_PowerProt")
        Add(root, "LoadSize", T("负载容量", "負載容量", "Load Size"), "Frm_LoadSize")
        Add(root, "ReLoad", T("再起动设置", "再起動設置", "Restart"), "Frm_ReLoad")
        Dim n As TreeNode = root.Nodes.Add("Sensor", T("模拟传感器设置", "模擬傳感器設置", "Analog Sensors"))
        For i As Integer = 0 To 1
            Add(n, "Sensor" & i, T("传感器", "傳感器", "Sensor ") & (i + 1), "Frm_Sensor", i)
        Next
        n = root.Nodes.Add("Input", T("开关量输入口设置", "開關量輸入口設置", "Digital Inputs"))
        Add(n, "Input0", T("输入口1-10", "輸入口1-10", "Inputs 1-10"), "Frm_Input", 0)
        Add(n, "Input1", T("输入口11-20", "輸入口11-20", "Inputs 11-20"), "Frm_Input", 1)
        n = root.Nodes.Add("Output", T("继电器输出口设置", "繼電器輸出口設置", "Relay Outputs"))
        Add(n, "Output0", T("输出口1-10", "輸出口1-10", "Outputs 1-10"), "Frm_Output", 0)
        Add(n, "Output1", T("输出口11-20", "輸出口11-20", "Outputs 11-20"), "Frm_Output", 1)
        n = root.Nodes.Add("OutCom", T("自定义输出", "自定義輸出", "Custom Outputs"))
        For i As Integer = 1 To 5
            Add(n, "OutCom" & i, T("输出", "輸出", "Outputs ") & (2 * i - 1) & "-" & (2 * i), "Frm_Out_Relay_Com", i)
        Next
        n = root.Nodes.Add("OutDelay", T("自定义延时", "自定義延時", "Custom Delays"))
        For i As Integer = 1 To 10
            Add(n, "OutDelay" & i, T("延时", "延時", "Delay ") & i, "Frm_Out_Delay_User", i)
        Next
        Add(root, "AnalogOut", T("模拟量输出", "模擬量輸出", "Analog Outputs"), "Frm_AnalogOut")
        Add(root, "SyncCtrl", T("同步设置", "同步設置", "Synchronization"), "Frm_SyncCtrl")
        Add(root, "LoadCtrl", T("负载分配", "負載分配", "Load Sharing"), "Frm_LoadCtrl")
        Add(root, "GOVAVR", T("调速调压", "調速調壓", "GOV/AVR"), "Frm_GOVAVR")
        Add(root, "Side", T("左侧窗口", "左側窗口", "Side Window"), "Frm_Side")
        Add(root, "Check", T("检测设置", "檢測設置", "Check"), "Frm_Check")
        n = root.Nodes.Add("Expansion", T("扩展模块", "擴展模塊", "Expansion"))
        For i As Integer = 0 To 3
            Add(n, "DIN16_" & i, "DIN16-" & (i \ 2 + 1) & " " & T("输入口", "輸入口", "Inputs ") & If(i Mod 2 = 0, "1-8", "9-16"), "Frm_DIN16", i)
        Next
        For i As Integer = 0 To 1
            Add(n, "DOUT16_" & i, "DOUT16-" & (i + 1), "Frm_DOUT", i)
        Next
        For i As Integer = 0 To 1
            Add(n, "LA16_" & i, "LA16-" & (i + 1), "Frm_LA", i)
        Next
        Add(root, "PLC", T("PLC编程", "PLC編程", "PLC"), "HPM6.Frm_PLC")
        Add(root, "CommRT", T("实时通讯", "實時通訊", "Real-time Comm"), "Frm_PLC_CommRT")
        Add(root, "DrawPic", T("系统布局", "系統佈局", "System Layout"), "Frm_DrawPic")
        Add(root, "Translate", T("语言包", "語言包", "Language Pack"), "Frm_Translate")

        Dim mon As TreeNode = TV.Nodes.Add("Monitor", T("模块监控", "模塊監控", "Module Monitoring"))
        Add(mon, "Display_MC", T("远程控制", "遠程控制", "Remote Control"), "Frm_Display_MC")
        Add(mon, "DisPlayElect", T("电参量", "電參量", "Electrical Data"), "Frm_DisPlayElect")
        Add(mon, "OutputMonitor", T("输出状态", "輸出狀態", "Output Status"), "Frm_OutputMonitor")
        Add(mon, "Along1", T("趋势曲线", "趨勢曲線", "Trends"), "Frm_Along1")
        Add(mon, "DuoJi", T("多机监控", "多機監控", "Multi-set Bus"), "Frm_DuoJi")
        Add(mon, "AlarmLog", T("报警记录", "報警記錄", "Alarm Log"), "Frm_AlarmLog")
        Add(mon, "EventLog", T("事件记录", "事件記錄", "Event Log"), "Frm_EventLog")
        Add(mon, "PLCTest", T("PLC调试", "PLC調試", "PLC Debug"), "PLC_Test2")

        Dim cal As TreeNode = TV.Nodes.Add("Calibrate", T("模块校准", "模塊校準", "Module Calibrate"))
        Add(cal, "TimeAdjust", T("日期/时间及累计数据", "日期/時間及累計數據", "Date/Time and Accumulation"), "Frm_TimeAdjust")
        Pages("DataAdjust") = New PageDef("Frm_Calibrate_VoltCurrent")
        root.Expand()
        mon.Expand()
        cal.Expand()
        TV.EndUpdate()
    End Sub

    Private Sub Add(ByVal Parent As TreeNode, ByVal Key As String, ByVal Text As String, ByVal TypeName As String, Optional ByVal Num As Integer = 0)
        Parent.Nodes.Add(Key, Text)
        Pages(Key) = New PageDef(TypeName, Num)
    End Sub

    ''' <summary>Shows the page of the node chosen, with its page number set first.</summary>
    Public Overrides Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)
        If e.Node Is Nothing OrElse Not Pages.ContainsKey(e.Node.Name) Then Exit Sub
        Dim p As PageDef = Pages(e.Node.Name)
        Dim t As Type = FindType(p.TypeName)
        If t Is Nothing Then Exit Sub
        ' The page shown closes first, while the page numbers are still its own (its closing
        ' writes back to the blocks they select).
        ClosePage()
        If p.TypeName = "Frm_Sensor" Then
            SensorNum = p.Num
        Else
            DIN16Num = p.Num
        End If
        ' The PLC editor is HPM6's default instance, the one DrawLadder draws the rungs into.
        ShowPage(If(t Is GetType(Global.HPM6.Frm_PLC), Global.HPM6.Frm_PLC.DefaultInstance, CType(Activator.CreateInstance(t), Form)))
    End Sub

    Private Shared Function FindType(ByVal Name As String) As Type
        Dim full As String = If(Name.Contains("."), Name, "HPM6_PPU." & Name)
        For Each asm In AppDomain.CurrentDomain.GetAssemblies()
            Dim t As Type = asm.GetType(full, False)
            If t IsNot Nothing AndAlso GetType(Form).IsAssignableFrom(t) Then Return t
        Next
        Return Nothing
    End Function

    Private Shared Sub ClosePage()
        If NorleNix.Common.fr IsNot Nothing AndAlso Not NorleNix.Common.fr.IsDisposed AndAlso NorleNix.Common.fr.Visible Then
            NorleNix.Common.fr.Close()
        End If
    End Sub

    ''' <summary>
    ''' Closes the page shown (its FormClosing keeps its values), then shows Page in the main
    ''' window and makes it NorleNix.Common.fr, which the work cycle refreshes.
    ''' </summary>
    Public Shared Sub ShowPage(ByVal Page As Form)
        ClosePage()
        If NorleNix.Common.Frm_MDI IsNot Nothing AndAlso NorleNix.Common.Frm_MDI.IsMdiContainer Then
            Page.MdiParent = NorleNix.Common.Frm_MDI
        End If
        Page.WindowState = FormWindowState.Maximized
        NorleNix.Common.fr = Page
        ' A page closed by its own close box is no longer the one the work cycle refreshes.
        AddHandler Page.FormClosed, Sub()
                                        If NorleNix.Common.fr Is Page Then NorleNix.Common.fr = New Form
                                    End Sub
        Page.Show()
    End Sub
#End Region

#Region "通讯"
    ''' <summary>
    ''' One step of the work cycle. While no link is up, the link chosen is tried first: the TCP
    ''' client's connection, or an answer over USB (UsbConn 1) or the serial port, since the cycle
    ''' talks to the controller only once MainConn or UsbConn says so. The display is reached over
    ''' TCPClientShow (the 显示器 address of the main window), as ShowConn tells the cycle.
    ''' </summary>
    Public Overrides Sub Main_Cycle()
        If Not NorleNix.Common.MainConn AndAlso NorleNix.Common.UsbConn = 0 AndAlso Not NorleNix.Common.Com_Hold Then
            Select Case NorleNix.Common.ComStyle
                Case 3
                    NorleNix.Common.MainConn = NorleNix.Common.TCPClient IsNot Nothing AndAlso NorleNix.Common.TCPClient.Connected
                Case 1, 2
                    If Common_HPM6_PPU.ReadWriteData(NorleNix.Common.ModAddr, 3, Addr_MainBuildAdd, 1) Then
                        If NorleNix.Common.ComStyle = 2 Then NorleNix.Common.UsbConn = 1 Else NorleNix.Common.MainConn = True
                    End If
            End Select
        End If
        NorleNix.Common.ShowConn = NorleNix.Common.TCPClientShow IsNot Nothing AndAlso NorleNix.Common.TCPClientShow.Connected
        WorkMain_HPM6_PPU.Main_BigCycle()
    End Sub

    Public Overrides Function IsConn() As Boolean
        Return NorleNix.Common.MainConn Or NorleNix.Common.ShowConn Or NorleNix.Common.UsbConn > 0
    End Function
#End Region

#Region "文件"
    ''' <summary>
    ''' The configuration file: &lt;Config&gt; with &lt;ConName&gt;HPM6-PPU&lt;/ConName&gt;, one element a
    ''' BigConfig named by its Name holding its words (comma separated), and the PLC.
    ''' </summary>
    Public Overrides Function SaveFile(ByVal FileName As String) As Boolean
        Try
            If NorleNix.Common.fr IsNot Nothing AndAlso Not NorleNix.Common.fr.IsDisposed AndAlso NorleNix.Common.fr.Visible Then
                ' The page shown keeps its edits first (its EnabledChanged writes them back).
                ReadValueFlag = False
                NorleNix.Common.fr.Enabled = False
                NorleNix.Common.fr.Enabled = True
            End If
            Dim xd As New XmlDocument()
            xd.AppendChild(xd.CreateXmlDeclaration("1.0", "utf-8", Nothing))
            Dim root As XmlElement = xd.CreateElement("Config")
            xd.AppendChild(root)
            root.AppendChild(xd.CreateElement("ConName")).InnerText = ConName
            For Each bc In BigConfigList
                Dim el As XmlElement = xd.CreateElement(bc.Name)
                el.SetAttribute("Addr", bc.Addr.ToString())
                el.InnerText = String.Join(",", bc.ConfigList.Select(Function(c) c.IndataValue.ToString()))
                root.AppendChild(el)
            Next
            SavePLCTo(xd, root)
            xd.Save(FileName)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Overrides Function LoadFile(ByVal FileName As String) As Boolean
        Try
            Dim xd As New XmlDocument()
            xd.XmlResolver = Nothing
            xd.Load(FileName)
            Dim n As XmlNode = xd.SelectSingleNode("//ConName")
            If n Is Nothing OrElse n.InnerText <> ConName Then Return False
            For Each bc In BigConfigList
                Dim el As XmlNode = xd.SelectSingleNode("//" & bc.Name)
                If el Is Nothing Then Continue For
                Dim v() As String = el.InnerText.Split(","c)
                For i As Integer = 0 To Math.Min(v.Length, bc.ConfigList.Count) - 1
                    bc.ConfigList(i).IndataValue = CUShort(Val(v(i)))
                Next
            Next
            LoadPLCFrom(xd)
            RefreshPage()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Overrides Function SavePLC(ByVal FileName As String) As Boolean
        Try
            Dim xd As New XmlDocument()
            xd.AppendChild(xd.CreateXmlDeclaration("1.0", "utf-8", Nothing))
            Dim root As XmlElement = xd.CreateElement("Config")
            xd.AppendChild(root)
            root.AppendChild(xd.CreateElement("ConName")).InnerText = ConName
            SavePLCTo(xd, root)
            xd.Save(FileName)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Overrides Function LoadPLC(ByVal FileName As String) As Boolean
        Try
            Dim xd As New XmlDocument()
            xd.XmlResolver = Nothing
            xd.Load(FileName)
            Return LoadPLCFrom(xd)
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The PLC of the editor (HPM6's Frm_PLC and its buffers), in the form the HPM6 file keeps it:
    ''' Mod_PLC_Page writes it and reads it back.
    ''' </summary>
    Private Shared Sub SavePLCTo(ByVal xd As XmlDocument, ByVal root As XmlElement)
        Mod_PLC_Page.SavePLCConfig(xd, root)
    End Sub

    Private Shared Function LoadPLCFrom(ByVal xd As XmlDocument) As Boolean
        Global.HPM6.Mod_PLCReadWrite.InitPLC()
        Mod_PLC_Page.LoadPLCConfig(xd)
        Return True
    End Function

#End Region
End Class
