' Defines the enumerations the PLC code shares: operator and operand-type codes stored as Byte,
' the instruction kinds of a logic list, the record kinds of a save, and two sets of offsets into
' debug data. Alias members add no new values, so each alias equals the original member and a
' comparison against either name matches the same code.
Option Explicit On
Option Strict On

Imports System.Threading
Imports VB = Microsoft.VisualBasic


''' <summary>
''' PLC变量操作算符
''' </summary>
''' <remarks></remarks>
Public Enum Variable_Operator As Byte
    加号
    减号
    乘号
    除号
    取余
    绝对值
    最大
    最小
    平均值
    或
    与
    非
    移位
    ' The same codes under the names Frm_Variable uses.
    相加 = 加号
    相减 = 减号
    相乘 = 乘号
    取反 = 非
End Enum

''' <summary>
''' PLC变量类型
''' </summary>
''' <remarks></remarks>
Public Enum Variable_Type As Byte
    变量
    常量
    测量量
    配置量
    通信量
    ' The same codes under the names PLC_Variable uses.
    Variable_Var = 变量
    Variable_Const = 常量
    Variable_Measure = 测量量
    Variable_Parameter = 配置量
    Variable_CommRT = 通信量
End Enum

''' <summary>
''' The operand kinds of a formula row as Frm_PLC.WriteValue names them (the codes of Variable_Type).
''' </summary>
Public Enum Enum_VarType As Byte
    ''' <summary>
    ''' Each member takes its value from Variable_Type, so the two enums stay in step: var_Varible
    ''' is 0 and var_CommRt is 4, and a cast from one enum to the other keeps the meaning.
    ''' </summary>
    var_Varible = Variable_Type.变量
    var_Const = Variable_Type.常量
    var_InputBoard = Variable_Type.测量量
    var_ParamSet = Variable_Type.配置量
    var_CommRt = Variable_Type.通信量
End Enum

''' <summary>
''' Members count from 0 in order, so LD is 0, OUT is 8 and END_ is 9.
''' </summary>
Public Enum LogicType
    LD
    LDNOT
    AND_
    ANDNOT
    OR_
    ORNOT
    ANDLD
    ORLD
    OUT
    [END_]
End Enum
''' <summary>
''' Members count from 0: 标签 is 0, 逻辑 1, 变量 2 and 结束 3.
''' </summary>
Public Enum SaveType
    标签
    逻辑
    变量
    [结束]
End Enum

''' <summary>
''' Each offset is built from an earlier member, so Counter is 18, Timer 38, TimerC 118, Var1L 198,
''' TimerStatus 278 and 总数 283; changing one size shifts every later member.
''' </summary>
Public Enum PLC_DebugData
    Flag = 0
    Counter = 3 * 6
    Timer = PLC_DebugData.Counter + 20
    TimerC = PLC_DebugData.Timer + 20 * 4
    Var1L = PLC_DebugData.TimerC + 20 * 4
    Var1H = PLC_DebugData.Var1L + 1
    ''' <summary>
    ''' TimerStatus counts its 80 slots from Var1L, not from Var1H.
    ''' </summary>
    TimerStatus = PLC_DebugData.Var1L + 20 * 4
    总数 = PLC_DebugData.TimerStatus + 5
End Enum

Public Enum PLC_DebugData_EX

    ''' <summary>
    ''' Timer1 to Timer20 take 123 through 142.
    ''' </summary>
    Timer1 = 123 + 0
    Timer2 = 123 + 1
    Timer3 = 123 + 2
    Timer4 = 123 + 3
    Timer5 = 123 + 4
    Timer6 = 123 + 5
    Timer7 = 123 + 6
    Timer8 = 123 + 7
    Timer9 = 123 + 8
    Timer10 = 123 + 9
    Timer11 = 123 + 10
    Timer12 = 123 + 11
    Timer13 = 123 + 12
    Timer14 = 123 + 13
    Timer15 = 123 + 14
    Timer16 = 123 + 15
    Timer17 = 123 + 16
    Timer18 = 123 + 17
    Timer19 = 123 + 18
    Timer20 = 123 + 19


    ''' <summary>
    ''' Counting from Timer20 gives TimerPulse1 to TimerPulse20 the values 143 through 162.
    ''' </summary>
    TimerPulse1 = PLC_DebugData_EX.Timer20 + 1
    TimerPulse2 = PLC_DebugData_EX.Timer20 + 2
    TimerPulse3 = PLC_DebugData_EX.Timer20 + 3
    TimerPulse4 = PLC_DebugData_EX.Timer20 + 4
    TimerPulse5 = PLC_DebugData_EX.Timer20 + 5
    TimerPulse6 = PLC_DebugData_EX.Timer20 + 6
    TimerPulse7 = PLC_DebugData_EX.Timer20 + 7
    TimerPulse8 = PLC_DebugData_EX.Timer20 + 8
    TimerPulse9 = PLC_DebugData_EX.Timer20 + 9
    TimerPulse10 = PLC_DebugData_EX.Timer20 + 10
    TimerPulse11 = PLC_DebugData_EX.Timer20 + 11
    TimerPulse12 = PLC_DebugData_EX.Timer20 + 12
    TimerPulse13 = PLC_DebugData_EX.Timer20 + 13
    TimerPulse14 = PLC_DebugData_EX.Timer20 + 14
    TimerPulse15 = PLC_DebugData_EX.Timer20 + 15
    TimerPulse16 = PLC_DebugData_EX.Timer20 + 16
    TimerPulse17 = PLC_DebugData_EX.Timer20 + 17
    TimerPulse18 = PLC_DebugData_EX.Timer20 + 18
    TimerPulse19 = PLC_DebugData_EX.Timer20 + 19
    TimerPulse20 = PLC_DebugData_EX.Timer20 + 20


    ''' <summary>
    ''' Each half follows the one before: R_data1_L is 163, R_data1_H 164, R_data2_L 165 and
    ''' R_data2_H 166.
    ''' </summary>
    R_data1_L = PLC_DebugData_EX.TimerPulse20 + 1
    R_data1_H = PLC_DebugData_EX.R_data1_L + 1
    R_data2_L = PLC_DebugData_EX.R_data1_H + 1
    R_data2_H = PLC_DebugData_EX.R_data2_L + 1

End Enum
