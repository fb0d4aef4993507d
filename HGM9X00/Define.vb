''' <summary>
''' The program's shared state for the HGM9xxx family and the current controller. The link fields
''' (COM, CRCL/CRCH, ModAddr, USB_Com, InData, fr, ComCmd) live in NorleNix.Common.
''' </summary>
Module Define

    ''' <summary>
    ''' Settings by index: 0 model name, 1 language (0 simplified Chinese, 1 English, 2 traditional
    ''' Chinese), 2 link (port name, "USB", "TCP/IP" or "Cloud"), 3 to 5 the operators' passwords,
    ''' 6 Update.
    ''' </summary>
    Public InitValue(6) As String

    ''' <summary>The controller model FrmMain drives (HPM6, HPM6-PPU).</summary>
    Public CurrentContr As NorleNix.Common

    '监控数据，配置数据
    Public RealTimeData(299) As UInt16
    ''' <summary>
    ''' The configuration as ReadModConfig read it: the blocks land in NorleNix.Common.InData at the
    ''' slots CalcPYAdr gives and are taken here when the read completes, apart from the live words
    ''' that later reads put into InData. Read by slot.
    ''' </summary>
    Public IndataConfig(3268) As UInt16
    ''' <summary>
    ''' The mode configuration (ComCmd.RModeConfig) is read by ReadModConfig into the same slots.
    ''' </summary>
    Public ReadOnly Property ModConfig() As UInt16()
        Get
            Return IndataConfig
        End Get
    End Property
    Public RealTimeSync(99) As UInt16
    ''' <summary>The alarm and state bit words are the monitor words themselves.</summary>
    Public BitData() As UInt16 = RealTimeData
    Public ActionType(1023) As Byte
    ''' <summary>Monitor word of the mode and key lamps.</summary>
    Public Const GenSet As UInt16 = 0

    Public MonitoringControl As Controller
    Public ConfigControl As Controller

    ''' <summary>
    ''' Operators' passwords: (0, 0) Technician1, (0, 1) Technician2, (1, 0) Engineer.
    ''' </summary>
    Public OperatePW(1, 1) As String

    '按键序列 (Ctrl+J, Ctrl+Z)
    Public KeyName As String = ""
    Public WorkNum As Integer
    Public RemoteContorlFlag As Integer
    Public ReadWriteFlag As Boolean
    ''' <summary>0 mains and generator (ATS), 1 generator breaker only.</summary>
    Public ContorlType As Integer

    '字库
    Public StrWord As String = ""
    Public OtherStrWord As String = ""
    Public LabelStrWord As String = ""

    '通讯状态
    ''' <summary>Set by ReadWriteData when the reply carries an error function code.</summary>
    Public ErrorFunNumFlag As Boolean
    ''' <summary>Retry a reply whose function byte is 0 (another controller on the link).</summary>
    Public OtherContr As Boolean
    '读取同步配置、AIN24、AIN8 标志 (CalcPYAdr 的读标志)
    Public ReadSyncFlag As Boolean
    Public ReadAIN24Flag As Boolean
    Public ReadAIN8Flag As Boolean
    Public CurrentMonitorModuleName As String = ""
    Public CurrentMonitorModuleVer As String = ""

    '字库 (fonts.h: Hzk 汉字 24 字节, Ezk 字符 12 字节, Tzk 其它 24 字节)
    Public StrWordUcode As String = ""
    Public OtherStrWordUcode As String = ""
    Public LabelStrWordUcode As String = ""
    Public Hzk(1999, 23) As Byte
    Public Ezk(255, 11) As Byte
    Public Tzk(1999, 23) As Byte
    Public Wi As Integer
    Public Si As Integer
    Public Oi As Integer
    Public ZK_Num_OHZ As Integer
    Public ZK_Num_Label As Integer
    ''' <summary>The wide characters of the text being laid out by WriteZiKu.</summary>
    Public ByteNum As String = ""
    Public MenuString As String = ""
    Public WriteChinese As Boolean
    Public NowWriteZK As Boolean

    ''' <summary>
    ''' Remote-control command codes sent through ComCmd.RemoteControl (the keys of the panel).
    ''' </summary>
    Public Enum ComCtr As Byte
        RESERVED = &H0
        START = &H1
        [STOP] = &H2
        TESTSTART = &H3
        AUTO_MODE = &H4
        HandInputMode = &H5
        MAINPOWER_SWITCH = &H6
        GENERATOR_SWITCH = &H7
        ARROWUP_BUTTON_Press = &H8
        ARROWDOWN_BUTTON_Press = &H9
        SET_BUTTON_PRESS = &HC
        MUTE = &HD
    End Enum

    ''' <summary>
    ''' Slots in IndataConfig (as CalcPYAdr places the blocks) of the parameters the printing and
    ''' the pages name.
    ''' </summary>
    Public Enum ConfigAddr As UInt16
        交流市电相数 = 0
        电池额定电压 = 59
        电池欠电压预告警 = 60
        电池欠电压电压 = 61
        电池欠电压预告警恢复 = 62
        电池欠电压预告警延时 = 63
        电池过电压预告警 = 64
        电池过电压电压 = 65
        电池过电压预告警恢复 = 66
        电池过电压预告警延时 = 67
        断路器合闸脉冲时间 = 136
        断路器分闸脉冲时间 = 137
        电源模块 = 142
        CAN站号 = 143
        语言设置 = 144
        串口波特率 = 145
        扩展模块数量 = 151
        输入口1功能 = 504
        输出口A功能 = 684
        同步失败次数 = 1013
        MSC通讯断开动作 = 1014
        合闸脉冲时间 = 1015
        MSC通讯波特率 = 1016
        最大滑差频率 = 1019
        同步频差 = 1020
        同步相差 = 1021
        同步允许1 = 1026
        同步允许2 = 1027
        BTB失步输出 = 1061
        电压校准50上限 = 1549
        电压校准50下限 = 1550
        电压校准60上限 = 1551
        电压校准60下限 = 1552
        频率校准5HZ = 1553
        频率采集校准使能 = 1554
    End Enum

    ''' <summary>
    ''' The name of the parameter in IndataConfig slot addr: its ConfigAddr name, else the slot
    ''' number in the language of InitValue(1).
    ''' </summary>
    Public Function GetName(ByVal addr As Integer) As String
        If [Enum].IsDefined(GetType(ConfigAddr), CUShort(addr)) Then
            Return [Enum].GetName(GetType(ConfigAddr), CUShort(addr))
        End If
        If InitValue(1) = 0 Then
            Return "参数" & addr
        ElseIf InitValue(1) = 2 Then
            Return "參數" & addr
        Else
            Return "Parameter " & addr
        End If
    End Function

    ''' <summary>
    ''' The name of alarm/state bit num (16 * word + bit), as Initial_Value.AlarmName builds them.
    ''' </summary>
    Public Function GetActionName(ByVal num As Integer) As String
        If num < 0 Or num > UBound(Initial_Value.ActionName) Then Return ""
        Return Initial_Value.ActionName(num)
    End Function

    Public Enum Language
        简体中文 = 0
        英文 = 1
        繁体中文 = 2
    End Enum

End Module
