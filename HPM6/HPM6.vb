Imports System.Xml

''' <summary>
''' The HPM6 controller as FrmMain drives it: the tree of its pages, the page shown, its work cycle
''' (WorkMain_HPM6) and its configuration file (.hgm, XML).
''' </summary>
Public Class HPM6
    Inherits NorleNix.Common

    Public Const ConName As String = "HPM6"

    ''' <summary>Builds of the main controller (register 173) from which the code changes its ways.</summary>
    Public Enum Enum_Build
        Main_6 = 6
        Main_7 = 7
    End Enum

    ''' <summary>Tree node name to the page shown for it.</summary>
    Private ReadOnly Pages As New Dictionary(Of String, Func(Of Form))

    Public Sub New(ByVal name As String, ByVal flag As Boolean)
        NorleNix.Common.ContrConfigName = name
        Initvalue_HPM6.SetInitvalue()
        FillBigConfigList()
        Mod_PLCReadWrite.InitPLC()
        Mod_PLCReadWrite.Clear_PLC_Page_TabName_List()
        OpenNewPlcFlag = False
        PLC_Define.InitPLCAlarmStr()
        NorleNix.Common.ComCmd = New NorleNix.Common.Cmd
        ' WorkNum 0 makes the next cycle step the full reset (step 1).
        WorkNum = 0
    End Sub

    Private Shared Sub FillBigConfigList()
        BigConfigList.Clear()
        BigConfigList.AddRange(New BigConfig() {BigConfig_1000, BigConfig_1150, BigConfig_1350, BigConfig_1600, BigConfig_1650,
            BigConfig_1800, BigConfig_1950, BigConfig_2050, BigConfig_2100, BigConfig_2200, BigConfig_2400, BigConfig_2600,
            BigConfig_2700, Bigconfig_2900, BigConfig_3000, BigConfig_4000, BigConfig_4100, BigConfig_4200, BigConfig_4300,
            BigConfig_4400, BigConfig_4500, BigConfig_4600, BigConfig_4680, BigConfig_4800, BigConfig_5000, BigConfig_5500,
            BigConfig_6000, BigConfig_6100, BigConfig_9300, BigConfig_9400, BigConfig_9500, BigConfig_10000, BigConfig_20000})
    End Sub

#Region "树"
    ''' <summary>
    ''' Nodes(0) configuration (its first child the protection page), Nodes(1) monitoring, Nodes(2)
    ''' calibration, in the language chosen. Each page node's Name keys Pages.
    ''' </summary>
    Public Overrides Sub LoadTree(ByRef TV As System.Windows.Forms.TreeView)
        Dim T = Function(c As String, tw As String, en As String) Common_HPM6.GetLanString(0, {c}, {tw}, {en})
        Pages.Clear()
        TV.BeginUpdate()
        TV.Nodes.Clear()
        Dim root As TreeNode = TV.Nodes.Add("Config", T("模块配置", "模塊配置", "Module"))
        root.Nodes.Add("Gen", T("保护设置", "保護設置", "Protection"))
        Pages("Gen") = Function() New Frm_Gen
        root.Nodes.Add("PLC", T("PLC编程", "PLC編程", "PLC"))
        Pages("PLC") = Function() My.Forms.Frm_PLC
        Dim mon As TreeNode = TV.Nodes.Add("Monitor", T("模块监控", "模塊監控", "Module Monitoring"))
        mon.Nodes.Add("AlarmLog", T("历史记录", "歷史記錄", "Logs"))
        Pages("AlarmLog") = Function() My.Forms.Frm_AlarmLog
        mon.Nodes.Add("PLCTest", T("PLC调试", "PLC調試", "PLC Debug"))
        Pages("PLCTest") = Function() My.Forms.Frm_PLC_Monitor
        TV.Nodes.Add("Calibrate", T("模块校准", "模塊校準", "Module Calibrate"))
        TV.EndUpdate()
        TV.ExpandAll()
    End Sub

    ''' <summary>
    ''' Closes the page shown (its FormClosing keeps its values) and shows the page of the node
    ''' chosen in the main window as NorleNix.Common.fr, which the work cycle refreshes. The pages
    ''' set the ComCmd flags they need in their Load (Frm_PLC: editing; Frm_PLC_Monitor: the debug
    ''' read).
    ''' </summary>
    Public Overrides Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)
        If e.Node Is Nothing OrElse Not Pages.ContainsKey(e.Node.Name) Then Exit Sub
        If e.Node.Name = "PLCTest" Then
            ' The debug view floats beside the main window (its Load places it) next to the page shown.
            Dim view As Form = Pages(e.Node.Name)()
            view.Show()
            view.BringToFront()
            Exit Sub
        End If
        If NorleNix.Common.fr IsNot Nothing AndAlso Not NorleNix.Common.fr.IsDisposed AndAlso NorleNix.Common.fr.Visible Then
            NorleNix.Common.fr.Close()
        End If
        Dim page As Form = Pages(e.Node.Name)()
        If NorleNix.Common.Frm_MDI IsNot Nothing AndAlso NorleNix.Common.Frm_MDI.IsMdiContainer Then
            page.MdiParent = NorleNix.Common.Frm_MDI
        End If
        page.WindowState = FormWindowState.Maximized
        NorleNix.Common.fr = page
        page.Show()
    End Sub
#End Region

#Region "通讯"
    Private Shared InCycle As Boolean

    ''' <summary>
    ''' One step of WorkMain_HPM6.Main_BigCycle. A step that waits on a dialog keeps the timer's
    ''' next ticks from starting another step meanwhile. Over USB (ComStyle 2), while no other link is
    ''' up, the controller counts as the main link (UsbConn 1) once it answers; a failed transfer
    ''' clears UsbConn again.
    ''' </summary>
    Public Overrides Sub Main_Cycle()
        If InCycle Then Exit Sub
        InCycle = True
        Try
            IsConn()
            If ComStyle = 2 AndAlso Not MainConn AndAlso UsbConn = 0 AndAlso Common_HPM6.ReadWriteData(ModAddr, PDU_Read, Addr_MainBuildAdd, 1) Then UsbConn = 1
            WorkMain_HPM6.Main_BigCycle()
        Finally
            InCycle = False
        End Try
    End Sub

    ''' <summary>
    ''' The link state the work cycle tests: the controller is reached over its TCP client or an
    ''' open serial port (MainConn) or over USB (UsbConn), the display over TCPClientShow (ShowConn).
    ''' </summary>
    Public Overrides Function IsConn() As Boolean
        NorleNix.Common.MainConn = (TCPClient IsNot Nothing AndAlso TCPClient.Connected) OrElse (COM IsNot Nothing AndAlso COM.IsOpen)
        NorleNix.Common.ShowConn = TCPClientShow IsNot Nothing AndAlso TCPClientShow.Connected
        Return NorleNix.Common.MainConn Or NorleNix.Common.ShowConn Or NorleNix.Common.UsbConn > 0
    End Function
#End Region

#Region "文件"
    ''' <summary>Makes the page shown keep its edits (its EnabledChanged writes them back).</summary>
    Private Shared Sub KeepPageEdits()
        If NorleNix.Common.fr IsNot Nothing AndAlso Not NorleNix.Common.fr.IsDisposed AndAlso NorleNix.Common.fr.Visible Then
            ReadValueFlag = False
            NorleNix.Common.fr.Enabled = False
            NorleNix.Common.fr.Enabled = True
        End If
    End Sub

    ''' <summary>Makes the page shown show the values loaded.</summary>
    Private Shared Sub ShowLoadedValues()
        If NorleNix.Common.fr IsNot Nothing AndAlso Not NorleNix.Common.fr.IsDisposed AndAlso NorleNix.Common.fr.Visible Then
            ReadValueFlag = True
            NorleNix.Common.fr.Enabled = False
            NorleNix.Common.fr.Enabled = True
            ReadValueFlag = False
        End If
    End Sub

    Private Shared Function NewDocument(ByRef root As XmlElement) As XmlDocument
        Dim xd As New XmlDocument()
        xd.AppendChild(xd.CreateXmlDeclaration("1.0", "utf-8", Nothing))
        root = xd.CreateElement("Config")
        xd.AppendChild(root)
        root.AppendChild(xd.CreateElement("ConName")).InnerText = ConName
        Return xd
    End Function

    ''' <summary>
    ''' The configuration file: &lt;Config&gt; with &lt;ConName&gt;HPM6&lt;/ConName&gt;, one element a
    ''' BigConfig named by its Name holding its words (comma separated), and the PLC part.
    ''' </summary>
    Public Overrides Function SaveFile(ByVal FileName As String) As Boolean
        Try
            KeepPageEdits()
            Dim root As XmlElement = Nothing
            Dim xd = NewDocument(root)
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
                Dim el As XmlNode = xd.SelectSingleNode("/Config/" & bc.Name)
                If el Is Nothing Then Continue For
                Dim v() As String = el.InnerText.Split(","c)
                For i As Integer = 0 To Math.Min(v.Length, bc.ConfigList.Count) - 1
                    bc.ConfigList(i).IndataValue = CUShort(Val(v(i)))
                Next
            Next
            LoadPLCFrom(xd)
            ShowLoadedValues()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Overrides Function SavePLC(ByVal FileName As String) As Boolean
        Try
            KeepPageEdits()
            Dim root As XmlElement = Nothing
            Dim xd = NewDocument(root)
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
            LoadPLCFrom(xd)
            ShowLoadedValues()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The PLC part as Mod_PLC_Page.LoadPLCConfig reads it: //Timer, //Counter and //Fun with one
    ''' Value a byte, //PLC/Amount (the row count), //PLC/Data (the rows of every page, a byte a
    ''' Value) and //PLC/TabName (the page names).
    ''' </summary>
    Private Shared Sub SavePLCTo(ByVal xd As XmlDocument, ByVal root As XmlElement)
        Mod_PLC_Page.SavePLCConfig(xd, root)
    End Sub

    Private Shared Sub LoadPLCFrom(ByVal xd As XmlDocument)
        Mod_PLCReadWrite.InitPLC()
        Mod_PLC_Page.LoadPLCConfig(xd)
    End Sub
#End Region
End Class
