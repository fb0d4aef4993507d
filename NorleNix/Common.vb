' Holds the program's shared state and a few helpers. Shared fields carry the Modbus TCP clients,
' the serial port, connection flags, UI handles, the picture buffer and pending-command flags that
' other code reads and sets. The overridable members are hooks for subclasses to supply tree
' loading, the main cycle and file handling. CRCL/CRCH form a running checksum register fed one
' byte at a time through Calc_CRC, which uses ShiftR for its 16-bit shift. changeLanguage hands a
' form and its MDI children to LanguageHelper, and OpenCloud builds the cloud client from saved
' settings.
#Region "Imports"

Imports System.Drawing
Imports System.Windows.Forms
Imports NorleNix.LanguageHelper
Imports Microsoft.VisualBasic
Imports System.Net.Sockets
Imports System.IO.Ports
Imports System.Collections.Generic
Imports System.Xml

#End Region

Public Class Common

    ''' <summary>
    ''' Each client field stays Nothing until code assigns it; within this class only OpenCloud
    ''' creates one, and only for TCPCloudClient.
    ''' </summary>
    Public Shared TCPClient As ModbusTCP       '主机通讯TCP模块
    Public Shared TCPClientShow As ModbusTCP   '显示器通讯TCP模块
    Public Shared TCPCloudClient As ModbusTCP  '云服务器通讯TCP模块

#Region "全局变量"

    Public Shared MainIP As String = "" '主机IP
    Public Shared ShowIP As String = "" '显示器IP
    Public Shared ComChangeFlag As Boolean = False '串口修改过参数标志
    Public Shared PCBuild As UShort = 13 '上位机版本
    Public Shared ComBit As UShort = 9600 '串口波特率
    Public Shared ComStop As UShort = 1   '停止位
    Public Shared ConnCount As UShort = 0   '连接选择设备台数
    Public Shared MainConn As Boolean = False '主机是否连接
    Public Shared ShowConn As Boolean = False '显示器是否连接
    Public Shared MainConnStyle As String = "USB"   '默认主机连接方式USB
    Public Shared ShowConnStyle As String = "USB"   '默认分体机连接方式USB
    ''' <summary>
    ''' Holds a count rather than a flag: zero means no controller is on USB, and a positive value
    ''' is how many are.
    ''' </summary>
    Public Shared UsbConn As UShort = 0      '是否USB连接 值为USB连接的控制器数

    Public Shared Frm_MDI As System.Windows.Forms.Form
    Public Shared Language As _Language = _Language.简体中文         '语言选择
    Public Shared TopLable As Label               '主界面顶部标签
    Public Shared ProgressBar, ProgressBarFont As ToolStripProgressBar   '主窗体状态栏  进度条
    Public Shared ToolStripStatusLabel4 As ToolStripStatusLabel

    Public Shared MainMenu As MenuStrip       '主窗体菜单
    Public Shared MainTool As ToolStrip       '主窗体工具栏
    Public Shared BtnCancel As ToolStripSplitButton  '中断操作按钮
    Public Shared CancelFlag As Boolean = False '中断操作标志位

    Public Shared fr As New System.Windows.Forms.Form  '用于各窗口操作不影响主窗口  一起使用的 带有ToolStripStatusLabel的窗口

    Public Shared CommOk As Boolean = False    '通讯是否完成的标志

    Public Shared ModAddr As Byte '从机地址        
    Public Const picWidth As Integer = 480                           '图片宽480
    Public Const picHeight As Integer = 272                           '图片高272
    ''' <summary>
    ''' Indexed (row, column): bounds 271 and 479 give 272 rows by 480 columns, matching picHeight
    ''' and picWidth, so the pixel at x = 10, y = 5 is PicData(5, 10).
    ''' </summary>
    Public Shared PicData(271, 479) As UShort                        '图片数据

    Public Shared warnFrm As Form  '警告窗体
    Public Shared warnFrmShow As Boolean = False

    Public Shared userPagePic As Bitmap      '用户界面截图

    Public Shared AddrValue, PCValue, CtrlValue As New List(Of Integer)         ' 地址　名称　控件类型  用于画面生成AI处理时使用 

    Public Shared UserQX As Integer = -1      '用于SmartView下当前登录用户的权限

    Public Shared CustomBusList(99) As UShort  'CAN0－CAN15的自定义总线功能

    Public Shared CurrentPCisLow As Boolean = False '标注当前控制器类型是不是低性能型

#Region "安全机制变量"

    Public Shared isEncrypted As Boolean = False '最后一个密码试错机会
    Public Shared RemainingTimesLocked As Byte = 0 'Locked剩余出错次数

    '锁定上次操作的时间，当时间到了，解除锁定
    Public Shared LockOperateTime As DateTime = Date.Now

    Public Shared closeFrmMain As Boolean = False '判断是否需要关闭主窗体
    Public Shared rwCode As Boolean = True '判断是否是在写程序
    Public Shared PWChange As Boolean = True '判断密码有无修改
#End Region

    Public Shared AlarmType As _AlarmType = _AlarmType.无报警 '放在public里主要是在PC配置页面的LED灯状态设置中过滤报警类型的灯，没有跳闸报警
    Public Shared Com_Err As Boolean = True  'error1
    Public Shared Com_Refresh As Boolean = False  '当前是否在执行刷新

    '用于监控界面程序是否继续运行
    Public Shared Tmr_Rxd_Flag As Boolean = False
    Public Shared Com_Hold As Boolean = False
    Public Shared COM As SerialPort
    Public Shared CRCL As Byte
    Public Shared CRCH As Byte

    Public Shared USB_Com As Boolean = False '标识是否由USB与主机通讯

    Public Shared YzCode As Byte

    Public Shared InData() As UShort
    Public Shared TCPYzCode As Byte

    ''' <summary>
    ''' 当前显示的波形文件
    ''' </summary>
    Public Shared CurrentDiffName As String
    Public Shared ContrConfigName As String
    ''' <summary>
    ''' Unlike the fields around them, these two are not Shared, so each Common or subclass instance
    ''' carries its own copy.
    ''' </summary>
    Public ContrMonitorName, ContrVer As String

#End Region

#Region "枚举"
    Public Structure ContrType
        Public Const HPM6_Str As String = "HPM6"
        Public Const HPM6_DG_M_Str As String = "HPM6-DG-M"
        Public Const HPM6_DG_D_Str As String = "HPM6-DG-D"
        Public Const HPM6_PPU_Str As String = "HPM6-PPU"
        Public Const HPM6_PPU_M_Str As String = "HPM6-PPU-M"
        Public Const HPM6_PPU_D_Str As String = "HPM6-PPU-D"
        Public Const HPM6_PPU_DG_Str As String = "HPM6-PPU-DG-D"
        Public InitType As String
    End Structure

    Public Enum CurveType
        温度 = 0
        压力 = 1
        液位 = 2
    End Enum

    ''' <summary>
    ''' 当前选择的曲线
    ''' </summary>
    Public Structure CurveInfo
        Public CurveTypeNode As XmlNode
        Public CurveNode As XmlNode
        Public CurveNameNode As XmlNode
        Public CurvePointNode As XmlNode
        Public CurveType As CurveType
        Public PointXY As Point()
    End Structure
    Public Shared FrmSelectCurve As Form
    Public Shared selectCurve As CurveInfo

    ''' <summary>
    ''' A value-type set of request switches, and ComCmd below is the single shared copy; assigning
    ''' it to a local makes an independent copy whose changes do not reach ComCmd. Most members are
    ''' Boolean, but RemoteControl and RData are Byte and WriteJZData is UInteger, so they carry a
    ''' value rather than on/off.
    ''' </summary>
    Public Structure Cmd
        Public RConfig As Boolean '读控制器配置
        Public WConfig As Boolean '写控制器配置
        Public RemoteControl As Byte '遥控命令
        Public RData As Byte    '远程复位
        Public RModeConfig As Boolean   '读取模式配置
        Public RLCDDisPlay As Boolean     '读取LCD显示内容
        Public ClrEventLog As Boolean    '清记录
        Public ReadEventLog As Boolean   '读记录
        Public ReadWhichLog As Boolean   '读取哪一条记录
        Public ReadJZData As Boolean      ' 读记录数据
        Public WriteJZData As UInteger    '写记录数据
        Public WriteJZTime As Boolean   '写记录时间
        Public ReadMonitorData As Boolean '读监控
        Public ReadSyncConfig As Boolean '读同步配置
        Public WritePicture As Boolean '写图片
        Public WriteMAC As Boolean '写MAC地址
        Public ReadMonitorString As Boolean '读监控字符串
        Public ReadExpJZData As Boolean   '读扩展的记录数据
        Public WriteZiKuFlag As Boolean
        Public WriteFlag As Boolean
        Public WriteChars As Boolean
        Public WriteLangString As Boolean '写语言命令
        Public ReadUnicode As Boolean '读取Unicode版本
        Public ReadMoreEventLog_Big As Boolean '新记录 大记录  
        Public ReadMoreEventLog_Small As Boolean '新记录 小记录
        Public ClrMoreEventLog As Boolean '新记录 清空记录
        Public ReadPLCDebugData As Boolean '新记录 读PLC调试数据
        Public WritePLC As Boolean '写PLC
        Public ReadPLC As Boolean '读PLC     
        Public ReadXBData As Boolean '读XB串口
        Public ReadMonitorDUOJI As Boolean '读取监控多机
        Public ReadMonitorAlong As Boolean '读取监控的跟随
        Public CompareConfig As Boolean '比较配置
        Public DialogShow As Boolean '判断有无弹窗
        Public BuildMain As Boolean '读取主控制器build时间
        Public BuildShow As Boolean '读取显示器build时间
        Public ReadPassword As Boolean  '读取密码
    End Structure
    Public Shared ComCmd As Cmd

    Public Shared ComStyle As Byte
    Public Shared ComType As _ComType
    ''' <summary>
    ''' Values start at 1, so ComType left at its default of 0 matches none of the named kinds.
    ''' </summary>
    Public Enum _ComType As Integer
        COM = &H1
        USB = &H2
        TCP_IP = &H3
        Cloud = &H4
    End Enum

    Public Enum _Language As Integer
        简体中文 = 0
        英文 = 1
        繁体中文 = 2
    End Enum

    Public Shared InvalidTime As Date
    Public Shared ValidTime As Date

    Public Enum _AlarmType As Integer
        跳闸停机报警 = 0
        跳闸报警 = 1
        安全跳闸停机报警 = 2
        安全跳闸报警 = 3
        闭锁 = 4
        警告 = 5
        指示 = 6
        无报警 = 7
    End Enum

    Public Shared ComData_Err As Boolean = True

    ''' <summary>
    ''' 当前控制器版本
    ''' </summary>
    Public Shared ReadVersion As Version
    ''' <summary>
    ''' 模板版本
    ''' </summary>
    Public Shared ModuleVersion As Integer

    Public Shared LostOperateTime As DateTime
    Public Shared NowOperateTime As DateTime
    Public Shared ToolStripStatusLabel7 As ToolStripStatusLabel

    Public Shared ReadContrName As Boolean = False

#End Region

    ''' <summary>
    ''' This and the following overridable members have empty bodies, so the Functions return False
    ''' unless a subclass overrides them.
    ''' </summary>
    Public Overridable Sub LoadTree(ByRef TV As System.Windows.Forms.TreeView)

    End Sub

    Public Overridable Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)

    End Sub

    Public Overridable Sub Main_Cycle()

    End Sub

    Public Overridable Function IsConn() As Boolean

    End Function

    Public Overridable Function SaveFile(ByVal FileName As String) As Boolean

    End Function

    Public Overridable Function LoadFile(ByVal FileName As String) As Boolean

    End Function

    Public Overridable Function ConvertConfigFile(ByVal Filename As String, ByVal tempStr As String) As Boolean

    End Function
    ''' <summary>
    ''' 保存PLC
    ''' </summary>
    ''' <param name="FileName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overridable Function SavePLC(ByVal FileName As String) As Boolean

    End Function
    ''' <summary>
    ''' 加载PLC
    ''' </summary>
    ''' <param name="FileName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overridable Function LoadPLC(ByVal FileName As String) As Boolean

    End Function

    ''' <summary>
    ''' 中英文切换
    ''' </summary>
    ''' <param name="languageName"></param>
    ''' <param name="frm"></param>
    ''' <remarks></remarks>
    Public Sub changeLanguage(ByVal languageName As String, ByVal frm As Form)
        ' The form is switched first, then each MDI child. SetLanguage catches its own errors and
        ' returns False, so this Catch sees only exceptions raised outside it, such as frm being
        ' Nothing.
        Try
            LanguageHelper.SetLanguage(languageName, frm)
            '切换窗体包含的MDI子窗体语言
            Dim frmChild As Form
            For Each frmChild In frm.MdiChildren
                LanguageHelper.SetLanguage(languageName, frmChild)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Feeds one byte into the running checksum held in CRCL (low) and CRCH (high). The byte is
    ''' XORed into the low half. Then eight rounds each shift the 16-bit register right by one and,
    ''' when the bit shifted out was 1, XOR it with A001, which is the reflected CRC-16 used by
    ''' Modbus RTU. The register carries over between calls, so callers must set it to its start
    ''' value before the first byte.
    ''' </summary>
    Public Shared Sub Calc_CRC(ByVal Va As Byte)
        Dim i As Integer
        CRCL = CRCL Xor Va
        For i = 0 To 7
            ' Example: with CRCH = 00 and CRCL = 01, bit 0 is set, so the shift gives 0000 and the
            ' XOR leaves CRCH = A0, CRCL = 01.
            If (CRCL And &H1) = &H1 Then
                ShiftR(CRCH, CRCL)
                CRCH = CRCH Xor &HA0
                CRCL = CRCL Xor &H1
            Else
                ShiftR(CRCH, CRCL)
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Shifts the 16-bit value VH:VL right by one in place, moving VH's lowest bit into VL's freed
    ''' top bit. For example, VH = 01 and VL = 02 (0102) become VH = 00 and VL = 81 (0081).
    ''' </summary>
    Public Shared Sub ShiftR(ByRef VH As Byte, ByRef VL As Byte)
        VL = VL \ 2
        If (VH And 1) = 1 Then
            VL = VL Or &H80
        End If
        VH = VH \ 2
    End Sub

    '用于延时函数
    Public Shared Sub DelayTime(ByVal num As Long)
        ' Waits num milliseconds at 10,000 ticks each, calling DoEvents on every pass so the
        ' window keeps handling messages; event handlers can therefore run during the wait. num =
        ' 500 loops until 5,000,000 ticks pass, and num of 0 still makes one pass because the test
        ' follows the body.
        Dim t1 As DateTime
        Dim t2 As DateTime
        t1 = System.DateTime.Now
        Do
            Application.DoEvents()
            t2 = System.DateTime.Now
        Loop While (t2.Ticks - t1.Ticks) < (num * 10000)
    End Sub

    ''' <summary>
    ''' 打开云服务器通讯（地址取自设置 CloudIP、CloudPort）
    ''' </summary>
    Public Shared Sub OpenCloud()
        ' An existing client that is connected or still connecting asynchronously is left alone,
        ' so repeated calls do not start a second connection; otherwise any old client is
        ' replaced.
        If TCPCloudClient IsNot Nothing AndAlso (TCPCloudClient.Connected Or TCPCloudClient.AsynConnecting) Then Exit Sub
        TCPCloudClient = New ModbusTCP(My.Settings.CloudIP, My.Settings.CloudPort)
        TCPCloudClient.Connect()
    End Sub

    Public Shared Sub OpeniGMP6()
        Try
            Dim iGMP6Path As String = Application.StartupPath & "\iGMP6.exe"
            ' The executable is started only if it sits in the startup folder, and any error
            ' starting it is caught and ignored, so callers get no sign of failure.
            If FileIO.FileSystem.FileExists(iGMP6Path) Then
                Process.Start(iGMP6Path)
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
