' Holds one node of a PLC condition tree: its node kind, child and parent index fields, the
' payload of whichever condition type it carries, and the two labels that display it. RestoreNode
' in Mod_PLCReadWrite fills the payload fields and the label text from one stored row.
Imports HGM9X00GeneralPara
Imports Gauge

Module Mod_PLCRAMDefine

    Public Structure PLC_Condition_Node
        '节点内容
        Public NodeConditionType As Enum_NodeConditionType
        '节点类型

        Public NodeType As Enum_NodeType
        '节点插入点方向
        Public DrawDirection As UInt16
        '左结点编号
        Public LeftChild As Int32
        '右结点编号

        Public RightChild As Int32

        '索引和大小
        Public indexNode As Int32
        Public Parent As Int32

        '开关量输入源
        Public Source As UInt16
        '定时器编号
        Public Timer As Byte
        '计数器编号
        Public Counter As Byte
        '仪表测量
        Public Instrument As Byte
        Public InstrumentOperator_ID As Byte
        Public Operator_Value1 As Int32
        Public Operator_Value2 As Int32
        '中间变量
        Public VariableNum As Byte
        Public VariableOperator_ID As Byte
        Public VariableValue1 As Int32
        Public VariableValue2 As Int32
        '时间条件
        '开始时间
        Public StartTime As UInt16
        '结束时间
        Public EndTime As UInt16

        ''' <summary>
        ''' DayOfWeek, DayOfMonth, WeekInMonth, Month and Buttons are bit masks with one bit per
        ''' displayed name, and 0 shows as not used.
        ''' </summary>
        Public DayOfWeek As Byte
        Public DayOfMonth As UInt32
        Public WeekInMonth As Byte
        Public Month As UInt16
        Public Year As Byte
        '按键输入
        Public Buttons As UInt16

        Public LblTop As Label                                          '顶部文本标签,显示结点名称
        Public lblBottom As Label                                       '底部文本标签，显示结点左边
    End Structure

End Module
