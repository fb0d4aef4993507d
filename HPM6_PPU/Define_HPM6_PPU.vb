''' <summary>
''' Holds the program's shared state in module-level fields, so any routine reads and writes the
''' same values without passing them around. It covers communication flags and packet buffers,
''' language and display strings, edit-command flags, event-log structures with enums that index
''' their fields, curve definitions and default passwords. Fixed-size buffers are allocated here,
''' while open arrays such as InData, EventRecord and MoreEventRecord stay Nothing until something
''' sizes them. ReadValueFlag stores nothing itself and forwards to Define_HPM6.ReadValueFlag, so
''' both modules see one value.
''' </summary>
Module Define_HPM6_PPU
#Region "定义一个条件变量标识发送数据已完成,接收程序读取数据"
    Public IsMoving As Boolean
    ''' <summary>
    ''' Declared without bounds, so InData (like RealDJData, JZDataBuf and JZAddrBuf below) is
    ''' Nothing until an array is assigned or ReDim'd, and indexing it earlier throws
    ''' NullReferenceException.
    ''' </summary>
    Public InData() As UInt16
    ''定义条件变量
    Public Tmr_Rxd_Flag As Boolean
    Public ReadModdataCount As Integer
    ''定义一个时间条件变量
    Public TmrShow_Rxd_Flag As Boolean
#End Region
#Region "通用变量"
    Public LanguageNameStr As String
    Public LanguagePath As String
    Public RealDJData() As UInt16

    Public MainBuild2PC As UInt16, ShowBuild2PC As UInt16

    Public JZDataBuf() As Long, JZAddrBuf() As UInt16
    Public OtherStrWord As String, OtherStrAsc As String
    Public LabelStrWord As String, MenuString As String, StrWord As String
    Public OtherStrWordUcode As String, OtherStrAscUcode As String
    Public LabelStrWordUcode As String, StrWordUcode As String
    Public WStrWordUcodeFlag As Boolean
    Public WriteChinese As Boolean, WriteOther As Boolean
    Public ReturnFlag As Boolean
    Public LStr As String
    Public LID As String
#End Region
#Region "对话框调出标识"
    Public UporDown As Boolean
    Public CanRead As Boolean
#End Region

    Public Structure _Config_string
        Public GSM站点信息 As String
    End Structure
    ''' <summary>
    ''' Config_string is a structure held in a module field, so writing Config_string.GSM站点信息
    ''' updates the shared value directly, while assigning Config_string to a local variable works
    ''' on a copy.
    ''' </summary>
    Public Config_string As _Config_string
#Region "编辑命令控制"
    Public Structure Cmd_Loc
        Public ReadExpConfig As Boolean
        Public ReadAIN24Config As Boolean
        Public EditPLC As Boolean
        Public ReadAIN16_M02Config As Boolean
        Public ReadAIN8Config As Boolean

        Public RestoreCharacterDB As Boolean '恢复到5.0

        Public RestoreStandardCharDB As Boolean '恢复到标准
    End Structure
    ''' <summary>
    ''' Every flag starts False as the structure's default, and flags must be set through ComCmd_Loc
    ''' itself, because changing a local copy of the structure leaves the shared one unchanged.
    ''' </summary>
    Public ComCmd_Loc As Cmd_Loc
#End Region
#Region "配置文件不清除的参数之类"
    ''' <summary>
    ''' Thirty-one separate BigConfig fields, each starting as Nothing until assigned. They are
    ''' independent variables, not entries of BigConfigList.
    ''' </summary>
    Public BigConfig_1000 As BigConfig = Nothing
    Public BigConfig_1150 As BigConfig = Nothing
    Public BigConfig_1350 As BigConfig = Nothing
    Public BigConfig_1600 As BigConfig = Nothing
    Public BigConfig_1650 As BigConfig = Nothing
    Public BigConfig_1800 As BigConfig = Nothing
    Public BigConfig_1950 As BigConfig = Nothing
    Public BigConfig_2050 As BigConfig = Nothing
    Public BigConfig_2100 As BigConfig = Nothing
    Public BigConfig_2200 As BigConfig = Nothing
    Public BigConfig_2400 As BigConfig = Nothing
    Public BigConfig_2600 As BigConfig = Nothing
    Public BigConfig_2700 As BigConfig = Nothing
    Public BigConfig_3000 As BigConfig = Nothing
    Public BigConfig_4000 As BigConfig = Nothing
    Public BigConfig_4100 As BigConfig = Nothing
    Public BigConfig_4200 As BigConfig = Nothing
    Public BigConfig_4300 As BigConfig = Nothing
    Public BigConfig_4400 As BigConfig = Nothing
    Public BigConfig_4500 As BigConfig = Nothing
    Public BigConfig_4600 As BigConfig = Nothing
    Public BigConfig_4680 As BigConfig = Nothing
    Public BigConfig_4800 As BigConfig = Nothing
    Public BigConfig_5000 As BigConfig = Nothing
    Public BigConfig_5500 As BigConfig = Nothing
    Public BigConfig_6000 As BigConfig = Nothing
    Public BigConfig_6100 As BigConfig = Nothing
    Public BigConfig_10000 As BigConfig = Nothing
    Public BigConfig_20000 As BigConfig = Nothing
    Public BigConfig_9500 As BigConfig = Nothing
    Public Bigconfig_2900 As BigConfig = Nothing
#End Region

#Region "定义曲线数据类型"

    Public Structure Curve
        Public Points() As System.Drawing.Point '定义一个多边形，用来输出曲线
    End Structure

    ''' <summary>
    ''' DisCurve.Points is Nothing until a point array is assigned.
    ''' </summary>
    Public DisCurve As Curve
    Public CurveDefine As _CurveDefine
#End Region
#Region "定义数据记录"
    Public IFWriteEngineerPassword As Boolean
    Public IFWriteTechnicianPassword As Boolean
    Public IFWriteOperatorPassword As Boolean
    Public IFWriteContrPassword As Boolean

    ''' <summary>
    ''' In decimal the alarm, event and extra-record addresses (MoreEventAddr below) are 40000,
    ''' 45000 and 50000, so each area starts 5000 units after the previous one.
    ''' </summary>
    Public Const AlarmLogAddr As UInt32 = &H9C40 ''报警记录地址；共20条
    Public Const EventLogAddr As UInt32 = &HAFC8 ''事件记录地址；共100条记录

    '定义一个保存开始图片的地址
    Public Const StartPic_Addr As UInt32 = &H81A0000 'DATAFLASH
    ''' <summary>
    ''' The two start-picture addresses lie &amp;H20000 (131072) apart.
    ''' </summary>
    Public Const StartPic1_Addr As UInt32 = &H81C0000 'DATAFLASH

    ''定义结构体；
    Public EventRecord() As _EventRecord
    Public selectID As Integer ''历史数据，实时事件

    Public Const MoreEventAddr As UInt32 = &HC350     ''更多历史记录数据保存地址
    Public MoreEventRecord() As _MoreEventRecord
    Public MoreEventRecord_SmallAddr As UInt32 ''只是用来保存在ConfigData中 

    '记录数
    Public Structure _EventRecord
        Public EventType As String   ''报警的类型；
        Public EventItem As String   ''事件选项
        Public EventDate As String   ''报警的时间
        Public EventTime As String   ''报警的时间
        Public MoreEvent_SmallAddr As UInt32    ''每次报警保存的各个数据组的起始地址
        Public Remark As String
    End Structure

    '更多的记录数
    Public Enum enum_MoreEventRecord_Big
        历史记录数目 = 0
        最新记录标号
        事件
        年月
        日时
        分秒
        总数
    End Enum

    '发生事件时发送的信息选择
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
        ''' <summary>
        ''' Members after 单位 = 0 take consecutive implicit values, so A相电流 is 9 and the trailing 总数
        ''' is 30, the number of slots before it. Likewise 总数 in enum_MoreEventRecord_Big is 6. Some
        ''' slots, such as 开关状态_系统状态 or 输入口1_16, correspond to several string fields of
        ''' _MoreEventRecord.
        ''' </summary>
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
    ''' All fields are Strings, ordered like the slots of enum_MoreEventRecord_Small. Outputs 17-24
    ''' directly follow inputs 17-24 and come before outputs 1-16, matching the 输入口17_24输出口17_24
    ''' slot that precedes 输出口1_16.
    ''' </summary>
    Public Structure _MoreEventRecord
        Public 单位 As String
        Public 交流供电模式 As String
        Public 母排UA As String
        Public 母排UB As String
        Public 母排UC As String
        Public 母排频率 As String
        Public 发电UA As String
        Public 发电UB As String
        Public 发电UC As String
        Public 发电频率 As String
        Public A相电流 As String
        Public B相电流 As String
        Public C相电流 As String
        Public 接地电流 As String
        Public 电源电压 As String
        Public 有功功率 As String
        Public 无功功率 As String
        Public 模拟输入1 As String
        Public 模拟输入2 As String
        Public 开关状态 As String
        Public 系统状态 As String
        Public 模式状态 As String
        Public 输入口1 As String
        Public 输入口2 As String
        Public 输入口3 As String
        Public 输入口4 As String
        Public 输入口5 As String
        Public 输入口6 As String
        Public 输入口7 As String
        Public 输入口8 As String
        Public 输入口9 As String
        Public 输入口10 As String
        Public 输入口11 As String
        Public 输入口12 As String
        Public 输入口13 As String
        Public 输入口14 As String
        Public 输入口15 As String
        Public 输入口16 As String
        Public 输入口17 As String
        Public 输入口18 As String
        Public 输入口19 As String
        Public 输入口20 As String
        Public 输入口21 As String
        Public 输入口22 As String
        Public 输入口23 As String
        Public 输入口24 As String
        Public 输出口17 As String
        Public 输出口18 As String
        Public 输出口19 As String
        Public 输出口20 As String
        Public 输出口21 As String
        Public 输出口22 As String
        Public 输出口23 As String
        Public 输出口24 As String
        Public 输出口1 As String
        Public 输出口2 As String
        Public 输出口3 As String
        Public 输出口4 As String
        Public 输出口5 As String
        Public 输出口6 As String
        Public 输出口7 As String
        Public 输出口8 As String
        Public 输出口9 As String
        Public 输出口10 As String
        Public 输出口11 As String
        Public 输出口12 As String
        Public 输出口13 As String
        Public 输出口14 As String
        Public 输出口15 As String
        Public 输出口16 As String
        Public 母排有功功率 As String
        Public 母排无功功率 As String
    End Structure

#End Region

#Region "状态标识"
    Public Structure _CurveDefine ''模拟输入中,定义的曲线采集到的是什么类型:温度 油压 液位数据
        Public Curve_Pro As Boolean
        Public Curve_Pro_BaseX As Int32
        Public Curve_Pro_BaseY As Int32
        Public Curve_Type As _Curve_Type ''曲线类型 温度油压液位
        Public Curve_User As Boolean  ''是否有曲线名称
        Public Curve_DefineName As _Curve_DefineName ''曲线的名称
        ''' <summary>
        ''' A Byte, so the index can only be 0 to 255.
        ''' </summary>
        Public Curve_Index As Byte
        Public Curve_Name As String ''曲线的名称
        Public Curve_Caption As String
        Public Curve_if_0_5V As Boolean '是否位0-5V单位
    End Structure

    ''' <summary>
    ''' Values run from 0 to 3 in the order listed. VB does not range-check enums, so a field of
    ''' this type can still hold other integers.
    ''' </summary>
    Public Enum _Curve_Type
        温度 = 0
        油压
        液位
        油耗
    End Enum
    ''' <summary>
    ''' Values run from 0 to 6 in the order listed.
    ''' </summary>
    Public Enum _Curve_DefineName
        自定义电阻曲线 = 0
        自定义4_20mA
        自定义0_5_10V
        自定义电流电压曲线
        有功输出曲线kW
        无功输出曲线kvar
        油耗曲线
    End Enum

    Public Structure _DATARecord
        Public DATAID As String
        Public DATASTATE As String
        Public DATAYG As String
        Public DATAWG As String
        Public DATAVOLT As String
        Public DATAFRE As String
        ''V15.1数据处理器对应于5.45...的优先权
        Public PRIORITY As String
    End Structure
    ''' <summary>
    ''' The bound 0 makes a one-element array, so DATARecord(0) exists from the start, and holding
    ''' more records needs ReDim Preserve or a new array.
    ''' </summary>
    Public DATARecord(0) As _DATARecord


    ''' <summary>
    ''' Both user passwords are Integers starting at 1111, unlike the String passwords further down.
    ''' </summary>
    Public User1Pwd As Integer = 1111, User2Pwd As Integer = 1111
#Region "USB设置速率变量"
    Public USBHost2700_D As Integer = 0
    Public USBHost2700_DFlag As Boolean = False
#End Region
    Public WorkNum As Byte = 1
    Public RemoteContorlFlag As Byte = 1

    Public mTypeIndex As Integer = 0                '记录mType节点
    Public mIDIndex As Integer = 0                  ''记录mID节点
    Public mBigIndex As Integer = 0
    Public mMoveIndex As Integer = 0                ''记录ControlPC中移动的下标

    ''' <summary>
    ''' Bound 51 gives 52 entries, indexed 0 to 51.
    ''' </summary>
    Public selectindex(51) As UInt32

    Public BigConfigList As New List(Of BigConfig)
#End Region

#Region "数据包长度"
    ''实时遥测数据包
    Public RealXBData(707) As UInt16
    ''' <summary>
    ''' In VB the number in parentheses is the upper bound. The packet buffers therefore hold 708,
    ''' 163, 270, 53 and 200 UInt16 values. RealAlarmData's 200 words divide into the 10 alarm
    ''' packets named above at 20 words each.
    ''' </summary>
    Public RealTimeByteData(162) As UInt16 ''有符号的数据用此对象存储；
    Public MainBuild As Integer = -1
    Public RealTimeData(269) As UInt16
    ''实时数据
    Public JZSJData(52) As UInt16    ''校正数据
    ''定义10个实时报警数据包;用于实时显示报警数据
    Public RealAlarmData(199) As UInt16
#End Region

    Public TestStr As String = ""
    Public DIN16Num As Byte = 0
    Public Monitor16Num As Byte = 0
    Public SensorNum As Byte = 0
    Public ByteNum As String = ""
    Public Quanxian As Boolean = True
    ''' <summary>The pages' read/write direction: HPM6's flag (Define_HPM6.ReadValueFlag), which the PLC editor tests.</summary>
    Public Property ReadValueFlag As Boolean
        Get
            Return Define_HPM6.ReadValueFlag
        End Get
        Set(ByVal value As Boolean)
            Define_HPM6.ReadValueFlag = value
        End Set
    End Property
    Public NowWriteZK As Boolean = False


#Region "输入密码对话框"
    Public InputPassword As String = "" ''用于输入工程密码
    ''' <summary>
    ''' The Integer literal 318 becomes the String "318" (likewise 316 and 317 below). As a string
    ''' it does not equal the zero-padded "00318" in CSModPassword.
    ''' </summary>
    Public ModPassword As String = 318  ''默认密码
    Public TempContrPassword As String = ""
    Public OperatorPwd As String = 316
    Public TechnicianPwd As String = 317
    Public CSOperator As String = "00316"
    Public CSTechnician As String = "00317"
    Public CSModPassword As String = "00318"
    Public OperatorEnable As Boolean = True
    Public TechnicianEnable As Boolean = True
#End Region

#Region "通道标定"
    ''' <summary>
    ''' Twenty-four channel flags (0-23) and ten output flags (0-9), all starting False.
    ''' </summary>
    Public BoolList(23) As Boolean
    Public OutList(9) As Boolean
#End Region
End Module
