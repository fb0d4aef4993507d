' Holds program-wide state as public fields of a module, so every form and routine reads and
' writes one shared copy instead of passing values around. It declares fixed-size UShort buffers,
' flags, default password strings, storage address constants, and the record, curve and
' configuration structures, along with enums that index them. Only field initializers run here, so
' any needed order is set by callers. Arrays declared without a size stay Nothing until some
' caller ReDims them.
Option Strict Off
Option Explicit On
Imports System.Drawing

Public Module Define_HPM6
    Public IsMoving As Boolean
    ''' <summary>
    ''' Seven independent request flags; ComCmd_Loc is the one shared instance. Because a Structure
    ''' is a value type, setting a field on a local copy of ComCmd_Loc leaves the global unchanged,
    ''' so callers must assign through ComCmd_Loc itself.
    ''' </summary>
    Public Structure Cmd_Loc
        Public ReadExpConfig As Boolean '@ ReadExpConfig  读取扩展配置
        Public ReadAIN24Config As Boolean '@ ReadExpConfig  读取模拟量配置
        Public EditPLC As Boolean '@EditPLC    读取用户编程
        Public ReadAIN16_M02Config As Boolean '@    16模拟量的输入的配置
        Public ReadAIN8Config As Boolean  '@ 读取8路模拟量的口配置
        Public RestoreCharacterDB As Boolean '@ 恢复字符库
        Public RestoreStandardCharDB As Boolean
    End Structure
    Public ComCmd_Loc As Cmd_Loc
    Public MainBuild As Integer = -1
    Public MainBuild2PC As UShort
    Public ShowBuild2PC As UShort
    ''' <summary>
    ''' VB array bounds are upper indices, so RealXBData holds 708 words (0 to 707). Likewise
    ''' RealTimeData has 318, JZSJData 53, RealAlarmData 200 and RealTimeByteData 162, all
    ''' zero-filled at start.
    ''' </summary>
    Public RealXBData(707) As UShort
    Public RealTimeData(317) As UShort
    ''' <summary>
    ''' InData, RealDJData, JZDataBuf and JZAddrBuf are declared without bounds and are Nothing
    ''' until a caller ReDims them, so indexing them before that throws NullReferenceException.
    ''' </summary>
    Public InData() As UShort
    Public JZSJData(52) As UShort
    Public RealDJData() As UShort
    Public RealAlarmData(199) As UShort
    Public RealTimeByteData(161) As UShort
    Public JZDataBuf() As Long
    Public JZAddrBuf() As UShort
    Public OtherStrWord As String
    Public OtherStrAsc As String
    Public LabelStrWord As String
    Public MenuString As String
    Public StrWord As String '随各子LIST对其赋值
    Public OtherStrWordUcode As String
    Public OtherStrAscUcode As String
    Public LabelStrWordUcode As String
    Public StrWordUcode As String '随各子LIST对其赋值
    Public WStrWordUcodeFlag As Boolean
    Public WriteChinese As Boolean
    Public WriteOther As Boolean
    Public ReturnFlag As Boolean
    Public LanguageNameStr As String
    Public LanguagePath As String
    Public LStr As String
    Public LID As String
    Public UporDown As Boolean
    Public CanRead As Boolean
    Public ByteNum As String = ""
    Public NowWriteZK As Boolean = False '是否在刷字库

    Public ReadValueFlag As Boolean = False
    ''' <summary>
    ''' Members declared with Dim inside a Structure are Public, so every field is reachable through
    ''' Config_string. It carries one site string and twenty numbered display strings, all Nothing
    ''' until assigned.
    ''' </summary>
    Public Structure _Config_string
        Dim GSM站点信息 As String
        Dim 函数1显示字符串 As String
        Dim 函数2显示字符串 As String
        Dim 函数3显示字符串 As String
        Dim 函数4显示字符串 As String
        Dim 函数5显示字符串 As String
        Dim 函数6显示字符串 As String
        Dim 函数7显示字符串 As String
        Dim 函数8显示字符串 As String
        Dim 函数9显示字符串 As String
        Dim 函数10显示字符串 As String
        Dim 函数11显示字符串 As String
        Dim 函数12显示字符串 As String
        Dim 函数13显示字符串 As String
        Dim 函数14显示字符串 As String
        Dim 函数15显示字符串 As String
        Dim 函数16显示字符串 As String
        Dim 函数17显示字符串 As String
        Dim 函数18显示字符串 As String
        Dim 函数19显示字符串 As String
        Dim 函数20显示字符串 As String
    End Structure
    Public Config_string As _Config_string

    Public Structure Curve
        ''' <summary>
        ''' Points is Nothing until assigned, so DisCurve has no points to draw before a caller
        ''' fills it.
        ''' </summary>
        Dim Points() As System.Drawing.Point
    End Structure
    Public DisCurve As Curve
    ''' <summary>
    ''' Curve_Type and Curve_DefineName hold the enums below; in a fresh structure they start at 0,
    ''' which is 温度 and 自定义电阻曲线.
    ''' </summary>
    Public Structure _CurveDefine
        Dim Curve_Pro As Boolean
        Dim Curve_Pro_BaseX As Integer
        Dim Curve_Pro_BaseY As Integer
        Dim Curve_Type As _Curve_Type
        Dim Curve_User As Boolean
        Dim Curve_DefineName As _Curve_DefineName
        Dim Curve_Index As Byte
        Dim Curve_Name As String
        Dim Curve_Caption As String
        Dim Curve_if_0_5V As Boolean
    End Structure
    Public CurveDefine As _CurveDefine

    ''' <summary>
    ''' Members take implicit values counting up from 0, so 自定义电阻曲线 is 0 and 油耗曲线 is 6. Inserting a
    ''' member in the middle shifts every later value.
    ''' </summary>
    Public Enum _Curve_DefineName
        自定义电阻曲线
        自定义4_20mA
        自定义0_5_10V
        自定义电流电压曲线
        有功输出曲线kW
        无功输出曲线kvar
        油耗曲线
    End Enum

    Public Enum _Curve_Type
        温度
        油压
        液位
        油耗
    End Enum
    '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
    Public IFWriteEngineerPassword As Boolean
    Public IFWriteTechnicianPassword As Boolean
    Public IFWriteOperatorPassword As Boolean
    ''' <summary>
    ''' With Option Strict Off the integer literal is implicitly converted to its decimal text, so
    ''' OperatorPwd, TechnicianPwd and ModPassword hold unpadded strings. The CS-prefixed fields
    ''' hold five-character zero-padded ones, and the two forms compare as different strings.
    ''' </summary>
    Public OperatorPwd As String = 316
    Public TechnicianPwd As String = 317
    Public CSOperator As String = "00316"
    Public CSTechnician As String = "00317"
    Public CSModPassword As String = "00318"
    Public OperatorEnable As Boolean = True
    Public TechnicianEnable As Boolean = True

    ''' <summary>
    ''' The log address constants ascend in steps of 5000: AlarmLogAddr, then EventLogAddr, then
    ''' MoreEventAddr.
    ''' </summary>
    Public Const AlarmLogAddr As UInt32 = 40000 '2011/12/28 11:37


    Public Const EventLogAddr As UInt32 = 45000


    Public Const StartPic_Addr As UInt32 = 135921664  '在ZK_Addr地址写上这段数据，启动时读取
    Public Const StartPic1_Addr As UInt32 = 136052736

    Public Structure _EventRecord
        Dim EventType As String
        Dim EventItem As String
        Dim EventDate As String
        Dim EventTime As String
        Dim MoreEvent_SmallAddr As UInt32
        Dim Remark As String
    End Structure
    ''' <summary>
    ''' EventRecord and MoreEventRecord start as Nothing, while DATARecord above starts with one
    ''' empty element at index 0.
    ''' </summary>
    Public EventRecord() As _EventRecord
    Public selectID As Integer
    Public WorkNum As Byte = 1   '工作表

    Public SensorNum As Byte = 0  '传感器数量
    Public DIN16Num As Byte = 0 '数字量输入板 一个16路
    Public Monitor16Num As Byte = 0 '测控单元 一个16路
    Public TestStr As String = ""

    '=========================================================
    '历史记录定义
    Public DATARecord(0) As _DATARecord
    Public Structure _DATARecord
        Dim DATAID As String
        Dim DATASTATE As String
        Dim DATAYG As String
        Dim DATAWG As String
        Dim DATAVOLT As String
        Dim DATAFRE As String
        Dim PRIORITY As String
    End Structure
    '=========================================================

    '更多事件（包括50条事件）
    Public Const MoreEventAddr As UInt32 = 50000  '2012/06/19
    ''' <summary>
    ''' Values are explicit, 0 to 5, and 总数 = 6 equals the count of entries before it, so it works
    ''' as the entry count.
    ''' </summary>
    Public Enum enum_MoreEventRecord_Big
        历史记录数目 = 0
        最新记录标号 = 1
        事件 = 2
        年月 = 3
        日时 = 4
        分秒 = 5
        总数 = 6
    End Enum
    ''' <summary>
    ''' Values count up from 单位 = 0 to 总数 = 30, which equals the number of entries before it.
    ''' Several entries name items that _MoreEventRecord keeps as separate fields, so enum values
    ''' are not field positions. For example, 开关状态_系统状态 (18) covers the separate 开关状态 and 系统状态
    ''' fields, and 输入口1_16 (20) covers sixteen 输入口 fields.
    ''' </summary>
    Public Enum enum_MoreEventRecord_Small

        单位 = 0
        母排UAUAB
        母排UBUBC
        母排UCUCA
        母排频率
        发电UAUAB
        发电UBUBC
        发电UCUCA
        发电频率
        A相电流
        B相电流
        C相电流
        接地电流
        电源电压
        有功功率
        无功功率
        模拟输入1
        模拟输入2
        开关状态_系统状态
        模式状态
        输入口1_16
        输入口17_24输出口17_24
        输出口1_16
        母排有功功率
        母排无功功率
        保留1
        保留2
        保留3
        保留4
        保留5

        总数
    End Enum
    ''' <summary>
    ''' Every value is a String. The structure includes 交流供电模式, which has no entry in
    ''' enum_MoreEventRecord_Small, and it declares outputs 17 to 24 before outputs 1 to 16.
    ''' </summary>
    Public Structure _MoreEventRecord
        Dim 单位 As String
        Dim 交流供电模式 As String
        Dim 母排UA As String
        Dim 母排UB As String
        Dim 母排UC As String
        Dim 母排频率 As String
        Dim 发电UA As String
        Dim 发电UB As String
        Dim 发电UC As String
        Dim 发电频率 As String
        Dim A相电流 As String
        Dim B相电流 As String
        Dim C相电流 As String
        Dim 接地电流 As String
        Dim 电源电压 As String
        Dim 有功功率 As String
        Dim 无功功率 As String
        Dim 模拟输入1 As String
        Dim 模拟输入2 As String
        Dim 开关状态 As String
        Dim 系统状态 As String
        Dim 模式状态 As String
        Dim 输入口1 As String
        Dim 输入口2 As String
        Dim 输入口3 As String
        Dim 输入口4 As String
        Dim 输入口5 As String
        Dim 输入口6 As String
        Dim 输入口7 As String
        Dim 输入口8 As String
        Dim 输入口9 As String
        Dim 输入口10 As String
        Dim 输入口11 As String
        Dim 输入口12 As String
        Dim 输入口13 As String
        Dim 输入口14 As String
        Dim 输入口15 As String
        Dim 输入口16 As String
        Dim 输入口17 As String
        Dim 输入口18 As String
        Dim 输入口19 As String
        Dim 输入口20 As String
        Dim 输入口21 As String
        Dim 输入口22 As String
        Dim 输入口23 As String
        Dim 输入口24 As String
        Dim 输出口17 As String
        Dim 输出口18 As String
        Dim 输出口19 As String
        Dim 输出口20 As String
        Dim 输出口21 As String
        Dim 输出口22 As String
        Dim 输出口23 As String
        Dim 输出口24 As String
        Dim 输出口1 As String
        Dim 输出口2 As String
        Dim 输出口3 As String
        Dim 输出口4 As String
        Dim 输出口5 As String
        Dim 输出口6 As String
        Dim 输出口7 As String
        Dim 输出口8 As String
        Dim 输出口9 As String
        Dim 输出口10 As String
        Dim 输出口11 As String
        Dim 输出口12 As String
        Dim 输出口13 As String
        Dim 输出口14 As String
        Dim 输出口15 As String
        Dim 输出口16 As String
        Dim 母排有功功率 As String
        Dim 母排无功功率 As String
    End Structure
    Public MoreEventRecord() As _MoreEventRecord
    Public MoreEventRecord_SmallAddr As UInt32

    ''' <summary>
    ''' One BigConfig variable per numbered suffix; declared without New, each holds its type's
    ''' default until assigned.
    ''' </summary>
    Public BigConfig_1000 As BigConfig
    Public BigConfig_1150 As BigConfig
    Public BigConfig_1350 As BigConfig
    Public BigConfig_1600 As BigConfig
    Public BigConfig_1650 As BigConfig
    Public BigConfig_1800 As BigConfig
    Public BigConfig_1950 As BigConfig
    Public BigConfig_2050 As BigConfig
    Public BigConfig_2100 As BigConfig
    Public BigConfig_2200 As BigConfig
    Public BigConfig_2400 As BigConfig
    Public BigConfig_2600 As BigConfig
    Public BigConfig_2700 As BigConfig
    Public BigConfig_3000 As BigConfig
    Public BigConfig_4000 As BigConfig
    Public BigConfig_4100 As BigConfig
    Public BigConfig_4200 As BigConfig
    Public BigConfig_4300 As BigConfig
    Public BigConfig_4400 As BigConfig
    Public BigConfig_4500 As BigConfig
    Public BigConfig_4600 As BigConfig
    Public BigConfig_4680 As BigConfig
    Public BigConfig_4800 As BigConfig
    Public BigConfig_5000 As BigConfig
    Public BigConfig_5500 As BigConfig
    Public BigConfig_6000 As BigConfig
    Public BigConfig_6100 As BigConfig
    Public BigConfig_9500 As BigConfig
    Public BigConfig_10000 As BigConfig
    Public BigConfig_20000 As BigConfig
    Public BigConfig_9300 As BigConfig
    Public BigConfig_9400 As BigConfig
    Public Bigconfig_2900 As BigConfig

    Public mTypeIndex As Integer = 0  '@中断时，保存当前的遍历的类型
    Public mIDIndex As Integer = 0
    Public mBigIndex As Integer = 0
    Public mMoveIndex As Integer = 0
    ''' <summary>
    ''' BoolList has 24 flags (0 to 23), OutList 10 and selectindex 68 entries, all False or zero at
    ''' start.
    ''' </summary>
    Public BoolList(23) As Boolean
    Public OutList(9) As Boolean 'ctrl 单位不用显示
    Public selectindex(67) As UInt32
    Public TempContrPassword As String = ""
    Public InputPassword As String = ""
    ''' <summary>
    ''' Created at module load, so it starts empty rather than Nothing and can be added to right
    ''' away.
    ''' </summary>
    Public BigConfigList As New List(Of BigConfig) '@完成搜索后，加载到这个列表中
    Public ModPassword As String = 318
    Public USBHost2700_DFlag As Boolean = False
    Public USBHost2700_D As Integer = 0
    Public RemoteContorlFlag As Byte = 1
    Public Quanxian As Boolean = True
    Public Tmr_Rxd_Flag As Boolean
    Public ReadModdataCount As Integer
    Public TmrShow_Rxd_Flag As Boolean
    Public CanUpdate As Boolean
End Module
