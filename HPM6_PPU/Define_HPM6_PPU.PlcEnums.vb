Option Explicit On
Imports NorleNix

''' <summary>
''' These enums are stored as Byte. Members without a value follow the previous member plus one, so
''' inserting or reordering a member renumbers every later one.
''' </summary>
Public Enum Enum_NodeColor As Byte
    Blank
    Red
    Blue
End Enum
Public Enum Enum_NodeType As Byte ' 节点的类型
    Leaf = 0 '叶子
    AND_S '与串              
    OR_P '或并
End Enum

Public Enum Enum_NodePolarity As Byte ' 节点的极性
    NormallyOpen = 0 '常开触点
    NormallyClosed '常闭触点
End Enum
Public Enum Enum_NodeDisplayType As Byte
    Display_Normal = 0
    Display_Last '最后
    Display_Line '竖线
    Display_LineLast '竖线+最后
End Enum


Public Enum Enum_NodeConditionType As Byte '叶子节点的类型
    Flag = 0 '标志位   
    Counter '计数器            
    Timer '定时器
    Instrument '仪表
    Variable '变量
    Time ' 时间
    DayOfWeek
    DayOfMonth
    WeekInMonth
    Month
    Year
    ButtonPress
    Parameter
    CycleTimer
    CommRT
    ' The same codes under the names HPM6's files use.
    输出标签 = Flag
    计数器 = Counter
    定时器 = Timer
    实时仪表值 = Instrument
    变量 = Variable
    时间段 = Time
    星期 = DayOfWeek
    月份中的日期 = DayOfMonth
    月份中的周数 = WeekInMonth
    一年中的月份 = Month
    一年中的年份 = Year
    按键 = ButtonPress
    参数设置 = Parameter
    周期定时器 = CycleTimer
    实时通讯 = CommRT
    ' ... and those of HGM9X00's Mod_PLCReadWrite.
    DIN = Flag
    MiddleVariable = Variable
    Week = DayOfWeek
    Day = DayOfMonth
    Buttons = ButtonPress
End Enum


Public Enum Enum_OutBigType As Byte
    Flag = 0 '标志位 
    Counter
    Timer      
    Functions
    ResetAlarm
    Parameter
    CycleTimer
    CommRT
End Enum


''' <summary>
''' Numbered from 0, so IncrementCounter is 4 and CommRT is 12.
''' </summary>
Public Enum Enum_OutType As Byte
    SetFlag = 0 '置位标志
    ResetFlag
    ToggleFlag         '翻转标志
    DriveFlag          '赋值标志
    IncrementCounter     '加计数
    DecrementCounter '减计数
    ResetCounter        '计数器清0
    TimerDelay             '定时器设定延时t为：
    TriggerFunction    '触发函数
    ResetAlarm
    Parameter
    CycleTimer
    CommRT
    ' The same codes under the names of the row encoder (Frm_PLC.WriteValue) ...
    Flag_Out = SetFlag
    Flag_h_Out = ResetFlag
    Flag_l_Out = ToggleFlag
    Flag_p_Out = DriveFlag
    Count_Reset_Out = IncrementCounter
    Count_Add_Lose_Out = DecrementCounter
    Count_Flip_Filp_Out = ResetCounter
    Timer_Out = TimerDelay
    Function_Out = TriggerFunction
    Alarm_Code_Out = ResetAlarm
    Write_ParaBuffer = Parameter
    CycleTimer_Out = CycleTimer
    Hpm6_Fun = CommRT
    ' ... and of PLC_User_Head.OUTNodetoArr.
    Output = SetFlag
    Memory = ResetFlag
    Alarm = ToggleFlag
    Warning = DriveFlag
    RuningCounter = IncrementCounter
    PowerOnCounter = DecrementCounter
    OnOffCounter = ResetCounter
    Timer = TimerDelay
    [Function] = TriggerFunction
    Alarm_Shutdown = ResetAlarm
    ParaWrite = Parameter
    ClearOut = CycleTimer
    ClearCounter = CommRT
End Enum

''' <summary>
''' Numbered 0 for 小于 through 5 for 大于小于.
''' </summary>
Public Enum Comparison_Operator As Byte
    小于 = 0
    小于等于
    等于
    大于
    大于等于
    大于小于
End Enum
