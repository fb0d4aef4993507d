''' <summary>
''' Register map of the HPM6 (the same layout as the HPM6-PPU's Mod_Enum_HPM6_PPU), the Modbus
''' function codes and the enums the work cycle and the PLC editor test.
''' </summary>
Module Mod_Enum_HPM6
    Public Addr_MainBuildAdd As UShort = 173
    Public Addr_Monitor As UShort = 200
    Public Addr_Config_Mains As UShort = 1000
    Public Addr_Config_Gen As UShort = 1150
    Public Addr_Config_GenLoad As UShort = 1350
    Public Addr_Config_Timer As UShort = 1600
    Public Addr_Config_SimulationInput As UShort = 1650
    Public Addr_Config_Input As UShort = 1800
    Public Addr_Config_Output As UShort = 1950
    Public Addr_Config_SimulationOutput As UShort = 2050
    Public Addr_Config_Switch As UShort = 2100
    Public Addr_Config_Module As UShort = 2200
    Public Addr_Config_Sync As UShort = 2400
    Public Addr_Config_NTMachine As UShort = 2600
    Public Addr_Config_Show As UShort = 2700
    Public Addr_Config_UseDefineBit As UShort = 2900
    Public Addr_Config_UseDefine As UShort = 3005
    Public Addr_Config_DIN16_1 As UShort = 4000
    Public Addr_Config_DIN16_2 As UShort = 4100
    Public Addr_Config_DOUT16_1 As UShort = 4200
    Public Addr_Config_DOUT16_2 As UShort = 4300
    Public Addr_Config_LA16_1 As UShort = 4400
    Public Addr_Config_LA16_2 As UShort = 4500
    Public Addr_Config_CustomOut As UShort = 4600
    Public Addr_Config_CustomTime As UShort = 4730
    Public Addr_Config_BusDefine As UShort = 4800
    Public Addr_Config_UseConfig1 As UShort = 5000
    Public Addr_Config_UseConfig2 As UShort = 5500
    Public Addr_Config_Adjust As UShort = 6000
    Public Addr_Adjust_ClearEvent As UShort = 6084
    Public Addr_Config_PLC As UShort = 6100
    Public Addr_Monitor_DUOJI As UShort = 6700
    Public Addr_Config_XieBo As UShort = 8000
    Public Addr_Monitor_Alarm As UShort = 9000
    Public Addr_Config_9500 As UShort = 9500
    Public Addr_Config_StringsCN As UShort = 10000
    Public Addr_Config_StringsEN As UShort = 15000

    '功能码
    Public Const PDU_Read As Byte = 3
    Public Const PDU_Write_Single As Byte = 5
    Public Const PDU_Write_Register As Byte = 6

    ''' <summary>Remote commands: the coil written is the value minus 1, so NoControl sends nothing.</summary>
    Public Enum Enum_RemoteControl As Byte
        NoControl = 0
    End Enum

    ''' <summary>Rights of the logged-in user (NorleNix.Common.UserQX): operator 1, technician 2, engineer 9.</summary>
    Public Enum Qx
        READ_LIMIT = 1
        READ_WRITE_LIMIT = 2
        SUPPER_MANAGER = 9
    End Enum
End Module

''' <summary>
''' The measured values a PLC condition compares (byte 5 of an instrument row), in the order of the
''' instrument list of Frm_PLC_Condition.
''' </summary>
Public Enum E_Instrument As Byte
    电网A相电压 = 0
    电网B相电压
    电网C相电压
    电网AB线电压
    电网BC线电压
    电网CA线电压
    电网频率
    负载A相电压
    负载B相电压
    负载C相电压
    负载AB线电压
    负载BC线电压
    负载CA线电压
    负载频率
    负载A相电流
    负载B相电流
    负载C相电流
    接地电流
    负载A相有功功率
    负载B相有功功率
    负载C相有功功率
    负载总有功功率
    负载A相无功功率
    负载B相无功功率
    负载C相无功功率
    负载总无功功率
    负载A相视在功率
    负载B相视在功率
    负载C相视在功率
    负载总视在功率
    负载A相功率因数
    负载B相功率因数
    负载C相功率因数
    负载平均功率因数
    油压
    电池电压
    总容量百分比
    机组容量百分比
    系统状态
    断路器状态
    水温
    负载有功电能
    负载无功电能
    负载视在电能
    电能表有功电能
    电能表无功电能
    电能表视在电能
    时间
    步长
    保留49
    电网Aph有功功率
    电网Bph有功功率
    电网Cph有功功率
    电网总有功功率
    总负载百分比
    机组负载百分比
    电网有功电能
    电网无功电能
    电网视在电能
    未定义59
    未定义60
    未定义61
    未定义62
    电网功率条件
    机组功率条件
End Enum
