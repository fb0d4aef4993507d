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
