' Holds the text tables for the settings and status screens as program-wide shared state. Every
' field is a public String array declared without a size, so each one stays Nothing until some
' code assigns it. Reading an element before then throws a NullReferenceException. Most groups
' come in threes whose names differ only in the _C, _TW or _E suffix. Module members are
' implicitly Shared, so all readers see the same array reference, and one assignment replaces it
' for every reader at once.
Partial Module ParaSet_HPM6_PPU

    '设置界面

    '备车起动
    Public Action_C() As String
    ''' <summary>
    ''' The Action fields show the pattern used throughout: one base name with one suffix per field.
    ''' Nothing here ties the three lengths together, so looking up the same index across a triple
    ''' relies on whoever fills them keeping the lengths equal.
    ''' </summary>
    Public Action_TW() As String
    Public Action_E() As String

    '主枚举节点

    Public SDModule_C() As String
    Public SDModule_TW() As String
    Public SDModule_E() As String

    '语言

    Public Language_C() As String
    Public Language_TW() As String
    Public Language_E() As String

    ''' <summary>
    ''' The User triple has no heading of its own and sits between the language and mains groups.
    ''' </summary>
    Public User_C() As String
    Public User_TW() As String
    Public User_E() As String

    '主电源
    Public MainsType_C() As String
    Public MainsType_TW() As String
    Public MainsType_E() As String


    '输入可用性


    Public InputAv_C() As String
    Public InputAv_TW() As String
    Public InputAv_E() As String


    '输入量程


    Public InputRanage_C() As String
    ''' <summary>
    ''' InputRanage is declared with this exact spelling, and every reference must match it.
    ''' </summary>
    Public InputRanage_TW() As String
    Public InputRanage_E() As String

    '输出类型


    Public OutputType_C() As String
    Public OutputType_TW() As String
    Public OutputType_E() As String


    '输出可用性


    Public Av_C() As String
    ''' <summary>
    ''' Av is a separate triple from InputAv, and the two share no storage.
    ''' </summary>
    Public Av_TW() As String
    Public Av_E() As String

    '开关量输入量程
    Public Temperature_C() As String
    Public Temperature_TW() As String
    Public Temperature_E() As String

    '定时周期
    Public Cycle_C() As String
    Public Cycle_TW() As String
    Public Cycle_E() As String

    '定时停止
    Public Cycle_Stop_C() As String
    Public Cycle_Stop_TW() As String
    Public Cycle_Stop_E() As String

    ''' <summary>
    ''' The Week, Month, WeekNum, Hour and Day triples have no headings and are independent of the
    ''' Cycle and Cycle_Stop fields above them.
    ''' </summary>
    Public Week_C() As String
    Public Week_TW() As String
    Public Week_E() As String

    Public Month_C() As String
    Public Month_TW() As String
    Public Month_E() As String

    Public WeekNum_C() As String
    Public WeekNum_TW() As String
    Public WeekNum_E() As String

    Public Hour_C() As String
    Public Hour_TW() As String
    Public Hour_E() As String


    Public Day_C() As String
    Public Day_TW() As String
    Public Day_E() As String


    '信息查询
    Public info_Text_C() As String
    Public info_Text_TW() As String
    Public info_Text_E() As String

    '信息查询
    Public AlarmStr_C() As String
    Public AlarmStr_TW() As String
    Public AlarmStr_E() As String

    Public Display_Item_C() As String
    Public Display_Item_TW() As String
    Public Display_Item_E() As String

    Public ActionAlarm_C() As String
    Public ActionAlarm_TW() As String
    Public ActionAlarm_E() As String

    Public ActionAlarmRange_C() As String
    Public ActionAlarmRange_TW() As String
    Public ActionAlarmRange_E() As String

    ''' <summary>
    ''' XiangXuSelect exists only in the _C form, so code that chooses a field by suffix has no _TW
    ''' or _E counterpart to fall back on here.
    ''' </summary>
    Public XiangXuSelect_C() As String


    Public ReLoad_C() As String
    Public ReLoad_TW() As String
    Public ReLoad_E() As String
    '再起动信号开入
    Public ReLoadSig_C() As String
    Public ReLoadSig_TW() As String
    Public ReLoadSig_E() As String

    '模拟量传感器类型
    Public AISencor_C() As String
    Public AISencor_TW() As String
    Public AISencor_E() As String

    '模拟量传感器类型
    Public AISencorType_C() As String
    ''' <summary>
    ''' AISencorType is a separate triple from AISencor even though both sit under the same heading,
    ''' so filling one leaves the other Nothing.
    ''' </summary>
    Public AISencorType_TW() As String
    Public AISencorType_E() As String

    Public Analog_C() As String
    Public Analog_TW() As String
    Public Analog_E() As String

    '模拟量输出
    Public AnalogOut_C() As String
    Public AnalogOut_TW() As String
    Public AnalogOut_E() As String

    '模拟量输出
    Public AnalogOutB_C() As String
    ''' <summary>
    ''' AnalogOutB is independent of AnalogOut, and each must be assigned on its own.
    ''' </summary>
    Public AnalogOutB_TW() As String
    Public AnalogOutB_E() As String

    ''' <summary>
    ''' Bit, Stop and Can each exist only as a _C field, with no matching _TW or _E arrays.
    ''' </summary>
    Public Bit_C() As String
    Public Stop_C() As String
    Public Can_C() As String

    '模块控制类型

    Public ModuleCtrlType_C() As String
    Public ModuleCtrlType_TW() As String
    Public ModuleCtrlType_E() As String

    Public ZhouFa_C() As String
    Public ZhouFa_TW() As String
    Public ZhouFa_E() As String

    Public EHTERNET_C() As String
    Public EHTERNET_TW() As String
    Public EHTERNET_E() As String

    '列表
    Public LieBiao_C() As String

    '白名单

    Public Whitelist_C() As String
    Public Whitelist_TW() As String
    Public Whitelist_E() As String

    '左侧窗口
    Public Side_C() As String
    Public Side_TW() As String
    Public Side_E() As String

    '指示灯

    Public Light_C() As String
    Public Light_TW() As String
    Public Light_E() As String

    '闪动

    Public Flash_C() As String
    Public Flash_TW() As String
    Public Flash_E() As String

    '同期输出

    Public SyncOut_C() As String
    Public SyncOut_TW() As String
    Public SyncOut_E() As String

    '启动

    Public LoadAction_C() As String
    Public LoadAction_TW() As String
    Public LoadAction_E() As String

    Public LoadActionV_C() As String
    Public LoadActionV_TW() As String
    Public LoadActionV_E() As String

    '自动开机

    Public BootUp_C() As String
    ''' <summary>
    ''' BootUp and BootUpMode are two independent triples under matching headings.
    ''' </summary>
    Public BootUp_TW() As String
    Public BootUp_E() As String

    '自动开机

    Public BootUpMode_C() As String
    Public BootUpMode_TW() As String
    Public BootUpMode_E() As String


    '输出方式

    Public OutPutMode_C() As String
    Public OutPutMode_TW() As String
    Public OutPutMode_E() As String

    '再启动失败

    Public ReLoadFailed_C() As String
    Public ReLoadFailed_TW() As String
    Public ReLoadFailed_E() As String

    Public BusLost_C() As String
    ''' <summary>
    ''' The BusLost triple has no heading and sits between ReLoadFailed and ContrlLost.
    ''' </summary>
    Public BusLost_TW() As String
    Public BusLost_E() As String

    '控制器丢失
    Public ContrlLost_C() As String
    Public ContrlLost_TW() As String
    Public ContrlLost_E() As String

    'GB状态

    Public GBState_C() As String
    Public GBState_TW() As String
    Public GBState_E() As String

    '1#GB 状态

    Public GB1State_C() As String
    ''' <summary>
    ''' GB1State is separate from GBState and needs its own assignment before use.
    ''' </summary>
    Public GB1State_TW() As String
    Public GB1State_E() As String

    '系统模式

    Public SystemState_C() As String
    Public SystemState_TW() As String
    Public SystemState_E() As String


    '启动状态
    Public StartState_C() As String
    Public StartState_TW() As String
    Public StartState_E() As String


    '启动状态
    Public RemoteStartState_C() As String
    ''' <summary>
    ''' RemoteStartState is declared apart from StartState, so a lookup in one never reads the
    ''' other.
    ''' </summary>
    Public RemoteStartState_TW() As String
    Public RemoteStartState_E() As String

    '单元操作模式
    Public Start_Mode_State_C() As String
    Public Start_Mode_State_TW() As String
    Public Start_Mode_State_E() As String

    '再启动状态
    Public ReLoadState_C() As String
    Public ReLoadState_TW() As String
    Public ReLoadState_E() As String

    '显示
    Public UDisk_C() As String
    Public UDisk_TW() As String
    Public UDisk_E() As String

    '命令
    Public ZiJianAction_C() As String
    Public ZiJianAction_TW() As String
    Public ZiJianAction_E() As String

    '单机状态
    Public DuoJiState_C() As String
    Public DuoJiState_TW() As String
    Public DuoJiState_E() As String

    '系统模式
    Public SysMode_C() As String
    Public SysMode_TW() As String
    Public SysMode_E() As String

    '模拟量输入
    Public MoniInput_C() As String
    Public MoniInput_TW() As String
    Public MoniInput_E() As String

    '输入状态（信号输入）
    Public Input_C() As String
    Public Input_TW() As String
    Public Input_E() As String

    '输出状态（信号输出）
    Public Output_C() As String
    Public Output_TW() As String
    Public Output_E() As String

    '变送器
    Public BianSongQi_C() As String
    Public BianSongQi_TW() As String
    Public BianSongQi_E() As String

    '事件记录
    Public EventLog_C() As String
    Public EventLog_TW() As String
    Public EventLog_E() As String

    '监控1

    Public JianKong1_C() As String
    Public JianKong1_TW() As String
    Public JianKong1_E() As String

    '故障报警

    Public OutputAlarm_C() As String
    ''' <summary>
    ''' The OutputAlarm group declares _E before _TW, unlike the other groups. Declaration order in
    ''' a module changes neither a field's initial Nothing value nor how it is found by name.
    ''' </summary>
    Public OutputAlarm_E() As String
    Public OutputAlarm_TW() As String

    Public Monitor_C() As String
    ''' <summary>
    ''' Monitor is the last triple, and like every field here it starts as Nothing.
    ''' </summary>
    Public Monitor_TW() As String
    Public Monitor_E() As String

End Module
