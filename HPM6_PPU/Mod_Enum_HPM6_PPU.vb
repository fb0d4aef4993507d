''' <summary>
''' Declares the numeric layout of a device address map as one VB module. Public UShort fields hold
''' base addresses, and each enum names the offsets inside one block. Unless a value is given,
''' members count up from 0 in declaration order, and a final 总数 member equals the number of members
''' before it. Inserting, removing or reordering an unvalued member therefore shifts every later
''' offset and 总数. Enums whose members carry explicit values, such as Monitor_Alarm and
''' Config_UseConfig1, do not shift. Nothing here runs code; the only state is these shared fields.
''' </summary>
Module Mod_Enum_HPM6_PPU

    ''' <summary>
    ''' These are Public fields, not Const, so any code in the project can overwrite a base at run
    ''' time and every later reader sees the new value. The JianKong enum holds members 0 to 162
    ''' with 总数 = 163, so counted from this base of 0 it ends at 162, below the next field at 172.
    ''' </summary>
    Public Addr_JianKong As UShort = 0
    ''' <summary>
    ''' Four single addresses, 172 to 175, sit between the JianKong range and Addr_Monitor. No enum
    ''' in this module gives offsets from them.
    ''' </summary>
    Public Addr_ModuleTypeAdd As UShort = 172
    Public Addr_MainBuildAdd As UShort = 173
    Public Addr_MainBuild2PCAdd As UShort = 174
    Public Addr_ShowBuild2PCAdd As UShort = 175
    ''' <summary>
    ''' Monitor's 总数 is 270, so from 200 its offsets reach 469. The reserved members are named by
    ''' base plus offset: 保留265 sits at offset 65, and 200 + 65 = 265.
    ''' </summary>
    Public Addr_Monitor As UShort = 200
    ''' <summary>
    ''' Config_Mains has 75 members, so the block runs 1000 to 1074 and stops before Addr_Config_Gen
    ''' at 1150.
    ''' </summary>
    Public Addr_Config_Mains As UShort = 1000
    ''' <summary>
    ''' Config_Gen's 总数 is 131, giving 1150 to 1280, below 1350.
    ''' </summary>
    Public Addr_Config_Gen As UShort = 1150
    ''' <summary>
    ''' Config_GenLoad's 总数 is 221, giving 1350 to 1570, below Addr_Config_Timer at 1600.
    ''' </summary>
    Public Addr_Config_GenLoad As UShort = 1350
    ''' <summary>
    ''' Config_Timer has 17 members, giving 1600 to 1616. Config_SimulationInput's 总数 of 90 then
    ''' runs 1650 to 1739.
    ''' </summary>
    Public Addr_Config_Timer As UShort = 1600
    Public Addr_Config_SimulationInput As UShort = 1650
    ''' <summary>
    ''' Config_Input's 总数 is 6, while 150 addresses lie between this base and Addr_Config_Output.
    ''' </summary>
    Public Addr_Config_Input As UShort = 1800
    ''' <summary>
    ''' Config_Output's 总数 is 4, and 100 addresses lie before Addr_Config_SimulationOutput.
    ''' </summary>
    Public Addr_Config_Output As UShort = 1950
    ''' <summary>
    ''' Config_SimulationOutput has 28 members, giving 2050 to 2077, below Addr_Config_Switch at
    ''' 2100, whose enum uses 11.
    ''' </summary>
    Public Addr_Config_SimulationOutput As UShort = 2050
    Public Addr_Config_Switch As UShort = 2100
    ''' <summary>
    ''' Config_Module's 总数 is 110, giving 2200 to 2309. Config_Sync's 151 members then run 2400 to
    ''' 2550, below 2600.
    ''' </summary>
    Public Addr_Config_Module As UShort = 2200
    Public Addr_Config_Sync As UShort = 2400
    Public Addr_Config_NTMachine As UShort = 2600
    ''' <summary>
    ''' Config_Show's 总数 is 43, giving 2700 to 2742. Config_NTMachine above uses only 4 offsets from
    ''' 2600.
    ''' </summary>
    Public Addr_Config_Show As UShort = 2700
    ''' <summary>
    ''' Config_UseDefineBit reports 总数 = 80, so this block ends at 2979, before
    ''' Addr_Config_UseDefine at 3005.
    ''' </summary>
    Public Addr_Config_UseDefineBit As UShort = 2900
    ''' <summary>
    ''' Config_UseDefine reports 总数 = 495, so 3005 + 495 = 3500, well below the next base at 4000.
    ''' </summary>
    Public Addr_Config_UseDefine As UShort = 3005
    ''' <summary>
    ''' The two DIN16 bases, and likewise the two DOUT16 and two LA16 bases, are 100 apart.
    ''' Config_DIN16_1 declares 6 members, and Config_DOUT16_1 and Config_LA16_1 declare 4 each; no
    ''' separate enum is declared for the _2 bases.
    ''' </summary>
    Public Addr_Config_DIN16_1 As UShort = 4000
    Public Addr_Config_DIN16_2 As UShort = 4100
    Public Addr_Config_DOUT16_1 As UShort = 4200
    Public Addr_Config_DOUT16_2 As UShort = 4300
    Public Addr_Config_LA16_1 As UShort = 4400
    Public Addr_Config_LA16_2 As UShort = 4500
    ''' <summary>
    ''' Config_CustomOut's 总数 is 26, giving 4600 to 4625. Config_CustomTime then starts at 4730 with
    ''' 5 members.
    ''' </summary>
    Public Addr_Config_CustomOut As UShort = 4600
    Public Addr_Config_CustomTime As UShort = 4730
    ''' <summary>
    ''' Config_BusDefine's 总数 evaluates to 100, giving 4800 to 4899, below 5000.
    ''' </summary>
    Public Addr_Config_BusDefine As UShort = 4800
    ''' <summary>
    ''' Config_UseConfig1 ends with 总数 = 256, so its offsets stay within 5000 to 5255, below
    ''' Addr_Config_UseConfig2 at 5500.
    ''' </summary>
    Public Addr_Config_UseConfig1 As UShort = 5000
    Public Addr_Config_UseConfig2 As UShort = 5500
    ''' <summary>
    ''' Config_Adjust's 总数 is 53, giving 6000 to 6052, which ends before the single addresses from
    ''' 6080.
    ''' </summary>
    Public Addr_Config_Adjust As UShort = 6000
    ''' <summary>
    ''' Thirteen consecutive single addresses run from 6080 to 6092 and end before Addr_Config_PLC
    ''' at 6100. Each names one item and takes no enum offset.
    ''' </summary>
    Public Addr_Adjust_Chuchang As UShort = 6080
    Public Addr_Adjust_Biaozhun As UShort = 6081
    Public Addr_Adjust_ClearSD As UShort = 6082
    Public Addr_Adjust_ClearAlarm As UShort = 6083
    Public Addr_Adjust_ClearEvent As UShort = 6084
    Public Addr_Adjust_ClearAlarmLog As UShort = 6085
    Public Addr_Adjust_ClearAllLog As UShort = 6086
    Public Addr_Adjust_ClearKJHZCS As UShort = 6087
    Public Addr_Adjust_ClearRunTime As UShort = 6088
    Public Addr_Adjust_ClearTotKW As UShort = 6089
    Public Addr_Adjust_ClearTotDATA As UShort = 6090
    Public Addr_Adjust_ClearAData As UShort = 6091
    Public Addr_Adjust_ClearBData As UShort = 6092
    ''' <summary>
    ''' Config_PLC's 总数 is 83, giving 6100 to 6182, below Addr_Config_RealTAlarm at 6400.
    ''' </summary>
    Public Addr_Config_PLC As UShort = 6100
    ''' <summary>
    ''' Config_RealTAlarm has 总数 = 0, because the only other line in that enum is a comment.
    ''' </summary>
    Public Addr_Config_RealTAlarm As UShort = 6400
    ''' <summary>
    ''' Config_XieBo has 708 members, giving 8000 to 8707, below Addr_Monitor_Alarm at 9000.
    ''' </summary>
    Public Addr_Config_XieBo As UShort = 8000
    ''' <summary>
    ''' Config_9500's 总数 is 74, giving 9500 to 9573, below the string bases.
    ''' </summary>
    Public Addr_Config_9500 As UShort = 9500
    ''' <summary>
    ''' The Chinese and English string bases are 5000 apart, and Config_Strings counts 170 entries.
    ''' </summary>
    Public Addr_Config_StringsCN As UShort = 10000
    Public Addr_Config_StringsEN As UShort = 15000
    ''' <summary>
    ''' Declared after the string bases, but its value of 6700 lies between Addr_Config_RealTAlarm
    ''' (6400) and Addr_Config_XieBo (8000). Declaration order has no effect on these values.
    ''' </summary>
    Public Addr_Monitor_DUOJI As UShort = 6700
    ''' <summary>
    ''' Monitor_Alarm's highest alarm value is 177 and its 总数 is 200, so offsets from 9000 stay
    ''' below 9200, under Addr_Config_9500.
    ''' </summary>
    Public Addr_Monitor_Alarm As UShort = 9000

    ''' <summary>
    ''' Each member JianKongN equals N, and 总数 is 163. The separate enums JianKong0, JianKong1 and
    ''' JianKong142 to JianKong158 share names with members here, but VB keeps them apart.
    ''' JianKong.JianKong142 is the number 142, while JianKong142 alone names the sixteen-member
    ''' enum.
    ''' </summary>
    Enum JianKong
        JianKong0 = 0
        JianKong1
        JianKong2
        JianKong3
        JianKong4
        JianKong5
        JianKong6
        JianKong7
        JianKong8
        JianKong9
        JianKong10
        JianKong11
        JianKong12
        JianKong13
        JianKong14
        JianKong15
        JianKong16
        JianKong17
        JianKong18
        JianKong19
        JianKong20
        JianKong21
        JianKong22
        JianKong23
        JianKong24
        JianKong25
        JianKong26
        JianKong27
        JianKong28
        JianKong29
        JianKong30
        JianKong31
        JianKong32
        JianKong33
        JianKong34
        JianKong35
        JianKong36
        JianKong37
        JianKong38
        JianKong39
        JianKong40
        JianKong41
        JianKong42
        JianKong43
        JianKong44
        JianKong45
        JianKong46
        JianKong47
        JianKong48
        JianKong49
        JianKong50
        JianKong51
        JianKong52
        JianKong53
        JianKong54
        JianKong55
        JianKong56
        JianKong57
        JianKong58
        JianKong59
        JianKong60
        JianKong61
        JianKong62
        JianKong63
        JianKong64
        JianKong65
        JianKong66
        JianKong67
        JianKong68
        JianKong69
        JianKong70
        JianKong71
        JianKong72
        JianKong73
        JianKong74
        JianKong75
        JianKong76
        JianKong77
        JianKong78
        JianKong79
        JianKong80
        JianKong81
        JianKong82
        JianKong83
        JianKong84
        JianKong85
        JianKong86
        JianKong87
        JianKong88
        JianKong89
        JianKong90
        JianKong91
        JianKong92
        JianKong93
        JianKong94
        JianKong95
        JianKong96
        JianKong97
        JianKong98
        JianKong99
        JianKong100
        JianKong101
        JianKong102
        JianKong103
        JianKong104
        JianKong105
        JianKong106
        JianKong107
        JianKong108
        JianKong109
        JianKong110
        JianKong111
        JianKong112
        JianKong113
        JianKong114
        JianKong115
        JianKong116
        JianKong117
        JianKong118
        JianKong119
        JianKong120
        JianKong121
        JianKong122
        JianKong123
        JianKong124
        JianKong125
        JianKong126
        JianKong127
        JianKong128
        JianKong129
        JianKong130
        JianKong131
        JianKong132
        JianKong133
        JianKong134
        JianKong135
        JianKong136
        JianKong137
        JianKong138
        JianKong139
        JianKong140
        JianKong141
        JianKong142
        JianKong143
        JianKong144
        JianKong145
        JianKong146
        JianKong147
        JianKong148
        JianKong149
        JianKong150
        JianKong151
        JianKong152
        JianKong153
        JianKong154
        JianKong155
        JianKong156
        JianKong157
        JianKong158
        JianKong159
        JianKong160
        JianKong161
        JianKong162
        总数
    End Enum
    ''' <summary>
    ''' Sixteen members take 0 to 15 by position. There is no 总数 member, so code cannot read this
    ''' enum's size from it.
    ''' </summary>
    Enum JianKong0
        公共报警 '0
        公共跳闸停机报警
        公共跳闸报警
        公共安全跳闸停机
        公共安全跳闸
        公共闭锁报警
        公共警告报警
        公共指示报警
        公共自锁报警
        公共跳闸停机自锁报警
        公共跳闸自锁报警
        公共安全跳闸停机自锁报警
        公共安全跳闸自锁报警
        公共闭锁自锁报警
        公共警告自锁报警
        公共指示自锁报警

    End Enum
    ''' <summary>
    ''' The explicit = 0 matches the default start. 保留6 and 保留7 take 10 and 11, so the reserved
    ''' names do not equal their values. The last member, 系统在手动模式, is 15.
    ''' </summary>
    Enum JianKong1
        开机禁止输入 = 0 '高有效
        越控模式 '高有效 低无效
        轻载模式 '高有效 低无效
        固定功率模式 '高有效 低无效
        安全模式
        主发无效输入 '高有效 低无效
        岸电供电输入 '高有效 低无效
        输入口调速控制 '低有效 高无效
        输入口调压控制 '低有效 高无效
        等待机组就绪 '高有效 低无效
        保留6
        保留7
        面板按键禁止 '高有效
        系统在自动模式
        系统在半自动模式
        系统在手动模式

    End Enum
    ''' <summary>
    ''' Offsets count from 0, and blank lines do not consume values. Where a quantity has an L and
    ''' an H member, the L member comes first and H takes the next offset, as in 母排UABL = 0 and
    ''' 母排UABH = 1.
    ''' </summary>
    Enum Monitor
        母排UABL '0
        母排UABH
        母排UBCL
        母排UBCH
        母排UCAL
        母排UCAH
        母排UAL
        母排UAH
        母排UBL
        母排UBH
        母排UCL
        母排UCH
        母排UA相位
        母排UB相位
        母排UC相位
        母排频率
        母排最大电压L
        母排最大电压H
        母排最小电压L
        母排最小电压H
        母排频率变化率
        母排相位变化值
        发电频率变化率
        发电相位变化值
        最大电流
        最小电流
        发电平均电压L
        发电平均电压H
        发电UABL
        发电UABH
        发电UBCL
        发电UBCH
        发电UCAL
        发电UCAH
        发电UAL
        发电UAH
        发电UBL
        发电UBH
        发电UCL
        发电UCH
        发电UA相位
        发电UB相位
        发电UC相位
        发电频率
        发电最大电压L
        发电最大电压H
        发电最小电压L
        发电最小电压H
        电压差L
        电压差H
        频率差
        相位差
        当前发电有功百分比
        目标发电有功百分比
        当前发电无功百分比
        目标发电无功百分比
        ''' <summary>
        ''' GOV输出百分比 is 56 and AVR输出百分比 is 57. They follow the four 当前/目标 power percentages at 52 to
        ''' 55.
        ''' </summary>
        GOV输出百分比
        AVR输出百分比
        ''' <summary>
        ''' The phase currents sit at 58 to 60 and 接地电流 at 61. The current phase angles take 62 to
        ''' 64, so the following 保留265 lands on 65.
        ''' </summary>
        A相电流
        B相电流
        C相电流
        接地电流
        A相电流相位
        B相电流相位
        C相电流相位
        保留265
        ''' <summary>
        ''' The per-phase active power L/H pairs take 66 to 71, and 总有功功率 takes 72/73. Reactive
        ''' power repeats this pattern at 74 to 81 and apparent power at 82 to 89.
        ''' </summary>
        A相有功功率L
        A相有功功率H
        B相有功功率L
        B相有功功率H
        C相有功功率L
        C相有功功率H
        总有功功率L
        总有功功率H
        A相无功功率L
        A相无功功率H
        B相无功功率L
        B相无功功率H
        C相无功功率L
        C相无功功率H
        总无功功率L
        总无功功率H
        A相视在功率L
        A相视在功率H
        B相视在功率L
        B相视在功率H
        C相视在功率L
        C相视在功率H
        总视在功率L
        总视在功率H
        ''' <summary>
        ''' The three phase power factors are 90 to 92, followed by 平均功率因数 at 93 and 不平衡电流百分比 at 94.
        ''' This puts 保留295 at 95, again base 200 plus offset.
        ''' </summary>
        A相功率因数
        B相功率因数
        C相功率因数
        平均功率因数
        不平衡电流百分比
        保留295
        不平衡电流
        保留297
        保留298
        电源电压
        系统状态
        系统状态延时
        ''' <summary>
        ''' GB状态 and its delay take 102 and 103, right after 系统状态 at 100 and 101. 开机状态 follows at
        ''' 104, and 保留306 and 保留307 at 106 and 107 keep the base-plus-offset naming.
        ''' </summary>
        GB状态
        GB状态延时
        开机状态
        开机延时
        保留306
        保留307
        累计运行小时L
        累计运行小时H
        累计合闸次数
        累计开机次数
        累计电能KwhL
        累计电能KwhH
        累计电能KvarhL
        累计电能KvarhH
        累计电能KVAhL
        累计电能KVAhH
        累计电能NKwhL
        累计电能NKwhH
        多机组总无功功率L
        多机组总无功功率H
        多机组总有功功率L
        多机组总有功功率H
        控制器型号
        ''' <summary>
        ''' The two PC software version words are 125 and 126, directly after 控制器型号 at 124.
        ''' </summary>
        PC软件版本0
        PC软件版本1
        控制器软件版本
        控制器硬件版本
        发布年
        发布月
        发布日
        ''' <summary>
        ''' GOV输出电压值 is 132 and AVR输出电压值 is 133, after the three 发布 date fields at 129 to 131.
        ''' </summary>
        GOV输出电压值
        AVR输出电压值
        控制器时间年
        控制器时间月
        控制器时间日
        控制器时间星期
        控制器时间时
        控制器时间分
        控制器时间秒
        模块ID
        模块优先级
        模块总数
        合闸机组数
        保留345
        母排模块总数
        模块类型
        机组剩余功率
        保留349
        机组请求功率
        保留351
        母排剩余功率L
        母排剩余功率H
        母排请求功率L
        母排请求功率H
        母排总功率L
        母排总功率H
        正常机组数
        ''' <summary>
        ''' MSC开机数 is 159, followed by the active and reactive imbalance percentages at 160 and 161.
        ''' </summary>
        MSC开机数
        有功不平衡百分比
        无功不平衡百分比

        ''' <summary>
        ''' HMP300_1's four words take 162 to 165 and HMP300_2's take 166 to 169, with 模块真实ID at
        ''' 170. The blank source lines between groups leave no gaps in the numbering.
        ''' </summary>
        HMP300_1有功百分比
        HMP300_1无功百分比
        HMP300_1额定有功
        HMP300_1额定无功
        HMP300_2有功百分比
        HMP300_2无功百分比
        HMP300_2额定有功
        HMP300_2额定无功
        模块真实ID

        ''' <summary>
        ''' The DG totals run as five L/H pairs from 171 to 180. The four DG targets take 181 to
        ''' 184.
        ''' </summary>
        DG总无功功率L
        DG总无功功率H
        DG总有功功率L
        DG总有功功率H
        DG总视在功率L
        DG总视在功率H
        DG总剩余有功功率L
        DG总剩余有功功率H
        DG总剩余无功功率L
        DG总剩余无功功率H
        DG目标频率
        DG目标有功
        DG目标电压
        DG目标无功

        ''' <summary>
        ''' SG总数 is 185 and 机组最大输出百分比 is 186.
        ''' </summary>
        SG总数
        机组最大输出百分比

        ''' <summary>
        ''' The three U盘 status words are 187 to 189.
        ''' </summary>
        U盘状态
        U盘大小
        U盘剩余大小

        ''' <summary>
        ''' The voltage waveform distortion values are 190 to 192, followed by 发电不平衡电压百分比 at 193.
        ''' </summary>
        A相波形失真度
        B相波形失真度
        C相波形失真度

        发电不平衡电压百分比

        ''' <summary>
        ''' PLC状态 is 194.
        ''' </summary>
        PLC状态

        ''' <summary>
        ''' In the analog block, AI1 is 195, AI2 is 196 and AO1 to AO4 take 197 to 200. The input
        ''' values are 201 and 202, the AO AD values are 203 to 206 and the current distortion
        ''' values are 207 to 209. 调整频率 and 调整电压 follow at 210 and 211, so 保留412 lands on 212.
        ''' </summary>
        AI1
        AI2
        AO1
        AO2
        AO3
        AO4
        AI1输入值
        AI2输入值
        AO1输出AD值
        AO2输出AD值
        AO3输出AD值
        AO4输出AD值
        A相电流波形失真度
        B相电流波形失真度
        C相电流波形失真度

        调整频率
        调整电压

        保留412
        保留413
        保留414
        保留415
        保留416
        保留417

        ''' <summary>
        ''' MCU温度 through 充电机D take 218 to 224. The five 机旁保留数据 entries take 225 to 229.
        ''' </summary>
        MCU温度
        转速
        水温
        油温
        油压
        电池电压
        充电机D

        机旁保留数据1
        机旁保留数据2
        机旁保留数据3
        机旁保留数据4
        机旁保留数据5

        用户A累计运行小时L
        用户A累计运行小时H
        用户A累计合闸次数
        用户A累计开机次数
        用户A累计电能KwhL
        用户A累计电能KwhH
        用户A累计电能KvarhL
        用户A累计电能KvarhH
        用户A累计电能KVAhL
        用户A累计电能KVAhH
        用户A累计电能NKwhL
        用户A累计电能NKwhH
        用户B累计运行小时L
        用户B累计运行小时H
        用户B累计合闸次数
        用户B累计开机次数
        用户B累计电能KwhL
        用户B累计电能KwhH
        用户B累计电能KvarhL
        用户B累计电能KvarhH
        用户B累计电能KVAhL
        用户B累计电能KVAhH
        用户B累计电能NKwhL
        用户B累计电能NKwhH
        显示板软件版本L
        显示板软件版本H
        重载1状态
        重载1延时
        重载2状态
        重载2延时
        重载3状态
        重载3延时
        重载4状态
        重载4延时
        ''' <summary>
        ''' The U盘 log counts and pointers are 264 to 267, and 母排平均电压 takes 268/269. This leaves
        ''' Monitor's 总数 at 270.
        ''' </summary>
        U盘报警记录数据总数
        U盘报警记录数据指针
        U盘事件记录数据总数
        U盘事件记录数据指针
        母排平均电压L
        母排平均电压H
        总数
    End Enum


    ''' <summary>
    ''' Every alarm has an explicit odd value, stepping by 2 from 1, so reordering lines changes no
    ''' value. A member added without a value would take the previous value plus 1, which is even.
    ''' 总数 is fixed at 200 and is not derived from the members; the highest alarm is 177.
    ''' </summary>
    Enum Monitor_Alarm
        母排过压1 = 1
        母排过压2 = 3
        母排过压3 = 5
        母排欠压1 = 7
        母排欠压2 = 9
        母排欠压3 = 11
        母排过频1 = 13
        母排过频2 = 15
        母排过频3 = 17
        母排欠频1 = 19
        母排欠频2 = 21
        母排欠频3 = 23
        母排频率变化 = 25
        母排矢量漂移 = 27
        母排缺相 = 29
        母排逆相序 = 31

        发电过压1 = 33
        发电过压2 = 35
        发电过压3 = 37
        发电欠压1 = 39
        发电欠压2 = 41
        发电欠压3 = 43
        发电过频1 = 45
        发电过频2 = 47
        发电过频3 = 49
        发电欠频1 = 51
        发电欠频2 = 53
        发电欠频3 = 55

        发电过流1 = 57

        发电过流2 = 59
        发电过流3 = 61
        发电过流4 = 63
        发电过流5 = 65
        发电过流6 = 67
        发电频率变化1 = 69
        发电频率变化2 = 71
        发电逆功率1 = 73
        发电逆功率2 = 75
        发电过功率1 = 77
        发电过功率2 = 79
        发电电压不平衡1 = 81
        发电电压不平衡2 = 83
        发电电流不平衡1 = 85
        发电电流不平衡2 = 87
        接地故障1 = 89
        接地故障2 = 91
        发电失磁1 = 93
        发电失磁2 = 95
        电压总谐波失真1 = 97
        电压总谐波失真2 = 99
        功率因数低1 = 101

        功率因数低2 = 103

        非重要负载1脱扣 = 105
        非重要负载2脱扣 = 107
        非重要负载3脱扣 = 109
        '电源继电器模块
        电源过压1 = 111
        电源过压2 = 113
        电源欠压1 = 115
        电源欠压2 = 117
        有功分配不平衡1 = 119
        有功分配不平衡2 = 121
        无功分配不平衡1 = 123
        无功分配不平衡2 = 125
        发电容量不足 = 127

        电流总谐波失真1 = 129
        电流总谐波失真2 = 131
        电压单次谐波失真1 = 133
        电压单次谐波失真2 = 135
        电流单次谐波失真1 = 137
        电流单次谐波失真2 = 139

        发电矢量漂移1 = 141
        发电矢量漂移2 = 143

        保留15_8 = 145
        保留15_9 = 147
        保留15_10 = 149
        保留15_11 = 151
        保留15_12 = 153
        保留15_13 = 155
        保留15_14 = 157
        保留15_15 = 159

        ''' <summary>
        ''' The four AI1 limit alarms are 161, 163, 165 and 167. They directly follow 保留15_15 at
        ''' 159.
        ''' </summary>
        AI1上限1报警 = 161
        AI1上限2报警 = 163
        AI1下限1报警 = 165
        AI1下限2报警 = 167

        ''' <summary>
        ''' The AI2 limit alarms continue the step of 2 at 169 to 175. 总线模块少报警 then follows at 177.
        ''' </summary>
        AI2上限1报警 = 169
        AI2上限2报警 = 171
        AI2下限1报警 = 173
        AI2下限2报警 = 175

        总线模块少报警 = 177

        总数 = 200
    End Enum

    ''' <summary>
    ''' The first five members are the rated and transformer settings (0 to 4). Then 14 groups
    ''' follow, each ordered 使能, 阈值, 返回值, 延时, 报警和范围. Group k starts at 5 + 5k, so 欠压1使能 is 20,
    ''' 频率变化率使能 is 65, 矢量漂移使能 is 70, and 总数 is 75.
    ''' </summary>
    Enum Config_Mains '置Addr_Config_Mains=1000
        额定电压
        额定频率
        电压互感器使能
        电压互感器初级电压
        电压互感器次级电压
        过压1使能
        过压1阈值
        过压1返回值
        过压1延时
        过压1报警和范围
        过压2使能
        过压2阈值
        过压2返回值
        过压2延时
        过压2报警和范围
        过压3使能
        过压3阈值
        过压3返回值
        过压3延时
        过压3报警和范围
        欠压1使能
        欠压1阈值
        欠压1返回值
        欠压1延时
        欠压1报警和范围
        欠压2使能
        欠压2阈值
        欠压2返回值
        欠压2延时
        欠压2报警和范围
        欠压3使能
        欠压3阈值
        欠压3返回值
        欠压3延时
        欠压3报警和范围
        过频1使能
        过频1阈值
        过频1返回值
        过频1延时
        过频1报警和范围
        过频2使能
        过频2阈值
        过频2返回值
        过频2延时
        过频2报警和范围
        过频3使能
        过频3阈值
        过频3返回值
        过频3延时
        过频3报警和范围
        欠频1使能
        欠频1阈值
        欠频1返回值
        欠频1延时
        欠频1报警和范围
        欠频2使能
        欠频2阈值
        欠频2返回值
        欠频2延时
        欠频2报警和范围
        欠频3使能
        欠频3阈值
        欠频3返回值
        欠频3延时
        欠频3报警和范围
        频率变化率使能
        频率变化率阈值
        频率变化率返回值
        频率变化率延时
        频率变化率报警和范围
        矢量漂移使能
        矢量漂移阈值
        矢量漂移返回值
        矢量漂移延时
        矢量漂移报警和范围


        总数
    End Enum

    ''' <summary>
    ''' Names repeat Config_Mains but at other offsets: 额定电压 is 1 here and 0 there. Twelve header
    ''' members put 过压1使能 at 12. Five-member groups then run through 频率变化率2 to 81. 缺相 and 逆相序 use
    ''' only three slots each, at 102 to 104 and 105 to 107. 矢量漂移1使能 is 110, and 总数 is 131.
    ''' </summary>
    Enum Config_Gen '置Addr_Config_Gen=1150
        交流供电模式
        额定电压
        最小带载电压
        最大带载电压
        起动成功电压
        额定频率
        最小带载频率
        最大带载频率
        起动成功频率
        电压互感器使能
        电压互感器初级电压
        电压互感器次级电压
        过压1使能
        过压1阈值
        过压1返回值
        过压1延时
        过压1报警和范围
        过压2使能
        过压2阈值
        过压2返回值
        过压2延时
        过压2报警和范围
        过压3使能
        过压3阈值
        过压3返回值
        过压3延时
        过压3报警和范围
        欠压1使能
        欠压1阈值
        欠压1返回值
        欠压1延时
        欠压1报警和范围
        欠压2使能
        欠压2阈值
        欠压2返回值
        欠压2延时
        欠压2报警和范围
        欠压3使能
        欠压3阈值
        欠压3返回值
        欠压3延时
        欠压3报警和范围
        过频1使能
        过频1阈值
        过频1返回值
        过频1延时
        过频1报警和范围
        过频2使能
        过频2阈值
        过频2返回值
        过频2延时
        过频2报警和范围
        过频3使能
        过频3阈值
        过频3返回值
        过频3延时
        过频3报警和范围
        欠频1使能
        欠频1阈值
        欠频1返回值
        欠频1延时
        欠频1报警和范围
        欠频2使能
        欠频2阈值
        欠频2返回值
        欠频2延时
        欠频2报警和范围
        欠频3使能
        欠频3阈值
        欠频3返回值
        欠频3延时
        欠频3报警和范围
        频率变化率1使能
        频率变化率1阈值
        频率变化率1返回值
        频率变化率1延时值
        频率变化率1报警和范围
        频率变化率2使能
        频率变化率2阈值
        频率变化率2返回值
        频率变化率2延时值
        频率变化率2报警和范围
        电压不平衡1使能
        电压不平衡1阈值
        电压不平衡1返回值
        电压不平衡1延时值
        电压不平衡1报警和范围
        电压不平衡2使能
        电压不平衡2阈值
        电压不平衡2返回值
        电压不平衡2延时值
        电压不平衡2报警和范围
        电压总谐波失真1使能
        电压总谐波失真1阈值
        电压总谐波失真1返回值
        电压总谐波失真1延时值
        电压总谐波失真1报警和范围
        电压总谐波失真2使能
        电压总谐波失真2阈值
        电压总谐波失真2返回值
        电压总谐波失真2延时值
        电压总谐波失真2报警和范围
        缺相使能
        缺相延时
        缺相报警和范围
        逆相序使能
        逆相序延时
        逆相序报警和范围
        相序选择
        谐波显示
        矢量漂移1使能
        矢量漂移1阈值
        矢量漂移1返回值
        矢量漂移1延时值
        矢量漂移1报警和范围
        矢量漂移2使能
        矢量漂移2阈值
        矢量漂移2返回值
        矢量漂移2延时值
        矢量漂移2报警和范围
        三相三线两表法使能
        电压单次谐波失真1使能
        电压单次谐波失真1阈值
        电压单次谐波失真1返回值
        电压单次谐波失真1延时值
        电压单次谐波失真1报警和范围
        电压单次谐波失真2使能
        电压单次谐波失真2阈值
        电压单次谐波失真2返回值
        电压单次谐波失真2延时值
        电压单次谐波失真2报警和范围


        总数
    End Enum

    ''' <summary>
    ''' Five header members come first. Five-member protection groups follow up to 144, with 过流5 and
    ''' 过流6 putting 延时倍率 in the delay slot. The four 重载 groups have 11 members each and start at
    ''' 145, 156, 167 and 178. 带载斜率 is 189, 加载起始点 is 199, and the current harmonic groups fill 201
    ''' to 220, giving 总数 221.
    ''' </summary>
    Enum Config_GenLoad '置Addr_Config_GenLoad=1350
        电流互感器变比
        额定满载电流
        额定有功功率
        额定无功功率
        接地电流互感比
        过流1使能
        过流1阈值
        过流1返回值
        过流1延时值
        过流1报警和范围
        过流2使能
        过流2阈值
        过流2返回值
        过流2延时值
        过流2报警和范围
        过流3使能
        过流3阈值
        过流3返回值
        过流3延时值
        过流3报警和范围
        过流4使能
        过流4阈值
        过流4返回值
        过流4延时值
        过流4报警和范围
        过流5使能
        过流5阈值
        过流5返回值
        过流5延时倍率
        过流5报警和范围
        过流6使能
        过流6阈值
        过流6返回值
        过流6延时倍率
        过流6报警和范围
        过功率1使能
        过功率1阈值
        过功率1返回值
        过功率1延时值
        过功率1报警和范围
        过功率2使能
        过功率2阈值
        过功率2返回值
        过功率2延时值
        过功率2报警和范围
        逆功率1使能
        逆功率1阈值
        逆功率1返回值
        逆功率1延时值
        逆功率1报警和范围
        逆功率2使能
        逆功率2阈值
        逆功率2返回值
        逆功率2延时值
        逆功率2报警和范围
        不平衡电流1使能
        不平衡电流1阈值
        不平衡电流1返回值
        不平衡电流1延时值
        不平衡电流1报警和范围
        不平衡电流2使能
        不平衡电流2阈值
        不平衡电流2返回值
        不平衡电流2延时值
        不平衡电流2报警和范围
        失磁1使能
        失磁1阈值
        失磁1返回值
        失磁1延时值
        失磁1报警和范围
        失磁2使能
        失磁2阈值
        失磁2返回值
        失磁2延时值
        失磁2报警和范围
        接地故障1使能
        接地故障1阈值
        接地故障1返回值
        接地故障1延时值
        接地故障1报警和范围
        接地故障2使能
        接地故障2阈值
        接地故障2返回值
        接地故障2延时值
        接地故障2报警和范围
        功率因数低1使能
        功率因数低1阈值
        功率因数低1返回值
        功率因数低1延时值
        功率因数低1报警和范围
        功率因数低2使能
        功率因数低2阈值
        功率因数低2返回值
        功率因数低2延时值
        功率因数低2报警和范围

        非重要负载1功率脱扣使能
        非重要负载1功率脱扣阈值
        非重要负载1功率脱扣返回值
        非重要负载1功率脱扣延时值
        非重要负载1功率脱扣报警和范围
        非重要负载2功率脱扣使能
        非重要负载2功率脱扣阈值
        非重要负载2功率脱扣返回值
        非重要负载2功率脱扣延时值
        非重要负载2功率脱扣报警和范围
        非重要负载3功率脱扣使能
        非重要负载3功率脱扣阈值
        非重要负载3功率脱扣返回值
        非重要负载3功率脱扣延时值
        非重要负载3功率脱扣报警和范围

        非重要负载1电流脱扣使能
        非重要负载1电流脱扣阈值
        非重要负载1电流脱扣返回值
        非重要负载1电流脱扣延时值
        非重要负载1电流脱扣报警和范围
        非重要负载2电流脱扣使能
        非重要负载2电流脱扣阈值
        非重要负载2电流脱扣返回值
        非重要负载2电流脱扣延时值
        非重要负载2电流脱扣报警和范围
        非重要负载3电流脱扣使能
        非重要负载3电流脱扣阈值
        非重要负载3电流脱扣返回值
        非重要负载3电流脱扣延时值
        非重要负载3电流脱扣报警和范围

        有功分配不平衡1使能
        有功分配不平衡1阈值
        有功分配不平衡1返回值
        有功分配不平衡1延时值
        有功分配不平衡1报警和范围
        有功分配不平衡2使能
        有功分配不平衡2阈值
        有功分配不平衡2返回值
        有功分配不平衡2延时值
        有功分配不平衡2报警和范围
        无功分配不平衡1使能
        无功分配不平衡1阈值
        无功分配不平衡1返回值
        无功分配不平衡1延时值
        无功分配不平衡1报警和范围
        无功分配不平衡2使能
        无功分配不平衡2阈值
        无功分配不平衡2返回值
        无功分配不平衡2延时值
        无功分配不平衡2报警和范围


        重载1反馈类型选择 '145
        重载1询问信号选择
        重载1询问功率
        重载1额定功率
        重载1稳定时间
        重载1应答时间
        重载1反馈失败时间
        重载1请求失败时间
        重载1请求失败动作
        重载1ID
        重载1优先级

        重载2反馈类型选择
        重载2询问信号选择
        重载2询问功率
        重载2额定功率
        重载2稳定时间
        重载2应答时间
        重载2反馈失败时间
        重载2请求失败时间
        重载2请求失败动作
        重载2ID
        重载2优先级

        重载3反馈类型选择
        重载3询问信号选择
        重载3询问功率
        重载3额定功率
        重载3稳定时间
        重载3应答时间
        重载3反馈失败时间
        重载3请求失败时间
        重载3请求失败动作
        重载3ID
        重载3优先级

        重载4反馈类型选择
        重载4询问信号选择
        重载4询问功率
        重载4额定功率
        重载4稳定时间
        重载4应答时间
        重载4反馈失败时间
        重载4请求失败时间
        重载4请求失败动作
        重载4ID
        重载4优先级


        带载斜率
        带载斜率延时点
        带载斜率延时值
        卸载失败分闸使能
        卸载失败分闸阈值
        卸载失败分闸延时值
        降功率设置
        卸载斜率
        卸载斜率延时点
        卸载斜率延时值

        加载起始点
        卸载起始点
        电流总谐波失真1使能
        电流总谐波失真1阈值
        电流总谐波失真1返回值
        电流总谐波失真1延时值
        电流总谐波失真1报警和范围
        电流总谐波失真2使能
        电流总谐波失真2阈值
        电流总谐波失真2返回值
        电流总谐波失真2延时值
        电流总谐波失真2报警和范围
        电流单次谐波失真1使能
        电流单次谐波失真1阈值
        电流单次谐波失真1返回值
        电流单次谐波失真1延时值
        电流单次谐波失真1报警和范围
        电流单次谐波失真2使能
        电流单次谐波失真2阈值
        电流单次谐波失真2返回值
        电流单次谐波失真2延时值
        电流单次谐波失真2报警和范围
        总数
    End Enum

    ''' <summary>
    ''' Seventeen timer settings take 0 to 16. No value is set explicitly, so adding one before
    ''' 快速停机延时 moves it and 总数.
    ''' </summary>
    Enum Config_Timer '置Addr_Config_Timer =1600
        开机延时
        停机延时
        起动输出时间
        停机输出时间
        起动等待时间
        停机等待时间
        带载稳定时间
        瞬态故障延时
        报警开机延时
        触发开机延时
        报警停机延时
        触发停机延时
        高速散热延时
        发电容量不足延时
        起动成功延时
        快速开机延时
        快速停机延时


        总数
    End Enum


    ''' <summary>
    ''' AI1 fills 0 to 42: seven setup members, four 5-member limit groups from 7 and a 16-point
    ''' curve from 27. AI2 repeats the same layout 43 higher. The four 固定 input settings take 86 to
    ''' 89, and 总数 is 90.
    ''' </summary>
    Enum Config_SimulationInput '置Addr_Config_SimulationInput=1650
        AI1功能选择
        AI1类型选择
        AI1输入最小值
        AI1输入最大值
        AI1重载反馈量程
        AI1开路动作
        AI1曲线类型
        AI1上限1使能
        AI1上限1阈值
        AI1上限1返回值
        AI1上限1延时
        AI1上限1报警和范围
        AI1上限2使能
        AI1上限2阈值
        AI1上限2返回值
        AI1上限2延时
        AI1上限2报警和范围
        AI1下限1使能
        AI1下限1阈值
        AI1下限1返回值
        AI1下限1延时
        AI1下限1报警和范围
        AI1下限2使能
        AI1下限2阈值
        AI1下限2返回值
        AI1下限2延时
        AI1下限2报警和范围

        ''' <summary>
        ''' All X points are listed before all Y points, so Xn is 26 + n and Yn is 34 + n. For
        ''' example, AI1X3 is 29 and AI1Y3 is 37, eight apart.
        ''' </summary>
        AI1X1
        AI1X2
        AI1X3
        AI1X4
        AI1X5
        AI1X6
        AI1X7
        AI1X8
        AI1Y1
        AI1Y2
        AI1Y3
        AI1Y4
        AI1Y5
        AI1Y6
        AI1Y7
        AI1Y8


        ''' <summary>
        ''' AI2功能选择 is 43, so each AI2 member equals its AI1 counterpart plus 43. For example,
        ''' AI1上限1使能 is 7 and AI2上限1使能 is 50.
        ''' </summary>
        AI2功能选择
        AI2类型选择
        AI2输入最小值
        AI2输入最大值
        AI2重载反馈量程
        AI2开路动作
        AI2曲线类型
        AI2上限1使能
        AI2上限1阈值
        AI2上限1返回值
        AI2上限1延时
        AI2上限1报警和范围
        AI2上限2使能
        AI2上限2阈值
        AI2上限2返回值
        AI2上限2延时
        AI2上限2报警和范围
        AI2下限1使能
        AI2下限1阈值
        AI2下限1返回值
        AI2下限1延时
        AI2下限1报警和范围
        AI2下限2使能
        AI2下限2阈值
        AI2下限2返回值
        AI2下限2延时
        AI2下限2报警和范围

        ''' <summary>
        ''' AI2X1 is 70 and AI2Y1 is 78, keeping the same eight-slot split between X and Y as in
        ''' AI1.
        ''' </summary>
        AI2X1
        AI2X2
        AI2X3
        AI2X4
        AI2X5
        AI2X6
        AI2X7
        AI2X8
        AI2Y1
        AI2Y2
        AI2Y3
        AI2Y4
        AI2Y5
        AI2Y6
        AI2Y7
        AI2Y8

        固定有功输入调整频率
        固定有功输入调整有功功率
        固定无功输入调整电压
        固定无功输入调整无功功率
        总数
    End Enum

    ''' <summary>
    ''' Four identical seven-member groups put AOn功能 at 7 × (n − 1): AO2功能 is 7, AO3功能 is 14 and
    ''' AO4功能 is 21. 总数 is 28.
    ''' </summary>
    Enum Config_SimulationOutput '置Addr_Config_SimulationOutput=2050
        AO1功能
        AO1输出类型
        变送器1配置
        变送器1输出最小值
        变送器1输出最大值
        变送器1配置最小值
        变送器1配置最大值
        AO2功能
        AO2输出类型
        变送器2配置
        变送器2输出最小值
        变送器2输出最大值
        变送器2配置最小值
        变送器2配置最大值
        AO3功能
        AO3输出类型
        变送器3配置
        变送器3输出最小值
        变送器3输出最大值
        变送器3配置最小值
        变送器3配置最大值
        AO4功能
        AO4输出类型
        变送器4配置
        变送器4输出最小值
        变送器4输出最大值
        变送器4配置最小值
        变送器4配置最大值
        总数
    End Enum

    ''' <summary>
    ''' Six slots take 0 to 5. The trailing comments describe how bits are used inside each slot's
    ''' value, not further members.
    ''' </summary>
    Enum Config_Input '置Addr_Config_Input=1800
        输入口设置 'bit0 2 3 4 5
        输入口有效类型
        输入口有效范围 'bit0 1 4 5
        输入口有效动作 'bit0 1 4 5
        输入口延时 '是 0.01s Addr_BeiYongN2 位延时方式，bit2 1为time2延时否则time1延时,bit6为0表示常开
        输入口动作配置 'bit1=1,有模拟量,0没有 bit2=1,有log,0没有 bit0 模拟量配置 bit4,bit5=00(LOW); 01(HIGH); 10(NORMAL) 只用于故障类型

        总数
    End Enum

    ''' <summary>
    ''' Four slots, with the two 保留 entries at 2 and 3. Config_DOUT16_1 repeats this order exactly.
    ''' </summary>
    Enum Config_Output '置Addr_Config_Output=1950
        输出口有效类型
        输出口设置
        保留2
        保留3

        总数
    End Enum

    ''' <summary>
    ''' Same six-slot order as Config_Input, except that slot 4 is named 输入口输入延时 instead of 输入口延时.
    ''' </summary>
    Enum Config_DIN16_1 '置Addr_Config_DIN16_1=4000
        输入口设置
        输入口有效类型
        输入口有效范围
        输入口有效动作
        输入口输入延时
        输入口动作配置

        总数
    End Enum

    ''' <summary>
    ''' Identical in names and values to Config_Output.
    ''' </summary>
    Enum Config_DOUT16_1 '置Addr_Config_DOUT16_1=4200
        输出口有效类型
        输出口设置
        保留2
        保留3

        总数
    End Enum

    ''' <summary>
    ''' The first two slots match Config_Output. The two light slots, colour and state, take 2 and 3
    ''' where Config_Output has reserved entries.
    ''' </summary>
    Enum Config_LA16_1 '置Addr_Config_LA16_1=4400
        输出口有效类型
        输出口设置
        输出口灯颜色
        输出口灯状态

        总数
    End Enum

    ''' <summary>
    ''' Members 0 to 12 form the first output set and 13 to 25 repeat it with a 2 suffix, so each
    ''' second-set member is its first-set partner plus 13. For example, 输出S1有效类型2 is 13.
    ''' </summary>
    Enum Config_CustomOut '置Addr_Config_CustomOut=4600
        输出S1有效类型
        输出S1设置
        输出S2有效类型
        输出S2设置
        输出S3有效类型
        输出S3设置
        输出S4有效类型
        输出S4设置
        输出S5有效类型
        输出S5设置
        输出延时有效时间
        输出延时无效时间
        有效时间1
        输出S1有效类型2
        输出S1设置2
        输出S2有效类型2
        输出S2设置2
        输出S3有效类型2
        输出S3设置2
        输出S4有效类型2
        输出S4设置2
        输出S5有效类型2
        输出S5设置2
        输出延时有效时间2
        输出延时无效时间2
        有效时间2

        总数
    End Enum

    ''' <summary>
    ''' Five members, 0 to 4. The last two reuse the 输出S2 names seen in Config_CustomOut, but here
    ''' they are offsets 3 and 4.
    ''' </summary>
    Enum Config_CustomTime '置Addr_Config_CustomTime=4730
        输出S1有效时间段
        输出S1延时有效时间
        输出S1有效时间
        输出S2有效类型
        输出S2设置

        总数
    End Enum

    ''' <summary>
    ''' Several names repeat in Config_Show and Config_9500 at different offsets, so callers must
    ''' use the enum that matches the base they add it to.
    ''' </summary>
    Enum Config_Module '置Addr_Config_Module=2200
        模块上电模式
        模块通信地址
        模块语言选择
        模块密码设置
        ''' <summary>
        ''' MSCID is 4 and MSC优先级 is 5. The two communication settings that follow take 6 and 7.
        ''' </summary>
        MSCID
        MSC优先级
        多机通讯数量
        通讯报警动作 '1字节，0-每台独立告警，1-任一台告警全体播放告警
        ''' <summary>
        ''' The RS485 baud rate and stop bits are 8 and 9, and CAN is 10. In Config_Show the same
        ''' RS485 names are 5 and 6.
        ''' </summary>
        RS485通信波特率
        RS485通信停止位 '1字节，0-1位停止位，1-2位停止位
        CAN通讯速率
        电源额定电压
        电源过压1使能
        电源过压1阈值
        电源过压1返回值
        电源过压1延时
        电源过压1报警和范围
        电源过压2使能
        电源过压2阈值
        电源过压2返回值
        电源过压2延时
        电源过压2报警和范围
        电源欠压1使能
        电源欠压1阈值
        电源欠压1返回值
        电源欠压1延时
        电源欠压1报警和范围
        电源欠压2使能
        电源欠压2阈值
        电源欠压2返回值
        电源欠压2延时
        电源欠压2报警和范围
        输入扩展模块DIN16_1使能
        输入扩展模块DIN16_1报警延时
        输入扩展模块DIN16_1报警类型 '0-停机报警
        输入扩展模块DIN16_2使能
        输入扩展模块DIN16_2报警延时
        输入扩展模块DIN16_2报警类型 '0-停机报警

        输出扩展模块DOUT16_1使能
        输出扩展模块DOUT16_1报警延时
        输出扩展模块DOUT16_1报警类型 '0-停机报警
        输出扩展模块DOUT16_2使能
        输出扩展模块DOUT16_2报警延时
        输出扩展模块DOUT16_2报警类型 '0-停机报警

        ''' <summary>
        ''' The LED display module settings take 44 to 49, following the DIN16 settings at 32 to 37
        ''' and the DOUT16 settings at 38 to 43.
        ''' </summary>
        LED显示扩展模块1使能
        LED显示扩展模块1报警延时
        LED显示扩展模块1报警类型 '0-停机报警
        LED显示扩展模块2使能
        LED显示扩展模块2报警延时
        LED显示扩展模块2报警类型 '0-停机报警

        ''' <summary>
        ''' The HMP300 settings take 50 to 55, with the same enable, delay and type triple per unit.
        ''' </summary>
        HMP300_1使能
        HMP300_1报警延时
        HMP300_1报警类型 '0-停机报警
        HMP300_2使能
        HMP300_2报警延时
        HMP300_2报警类型 '0-停机报警

        自检异常回手动
        发动机故障动作
        控制器类型    '0-主屏，1-远程屏
        轴发工作模式

        网络使能
        ''' <summary>
        ''' Each IP address is split over two consecutive members, 61 and 62. The mask, gateway and
        ''' DNS follow the same two-member pattern at 63 to 68.
        ''' </summary>
        IP地址1
        IP地址2
        子网掩码1
        子网掩码2
        默认网关1
        默认网关2

        ''' <summary>
        ''' DNS地址1 and DNS地址2 are 67 and 68.
        ''' </summary>
        DNS地址1
        DNS地址2

        ''' <summary>
        ''' The MAC address spans three consecutive members, 69 to 71.
        ''' </summary>
        MAC地址1
        MAC地址2
        MAC地址3

        ''' <summary>
        ''' The three EHTERNET members are 72 to 74, followed by 白名单设置 at 75. The two switch lists
        ''' of 13 members each take 76 to 88 and 89 to 101.
        ''' </summary>
        EHTERNET1
        EHTERNET2
        EHTERNET3
        白名单设置

        交换机1列表数
        交换机1MAC地址1_1
        交换机1MAC地址1_2
        交换机1MAC地址1_3
        交换机1MAC地址2_1
        交换机1MAC地址2_2
        交换机1MAC地址2_3
        交换机1MAC地址3_1
        交换机1MAC地址3_2
        交换机1MAC地址3_3
        交换机1MAC地址4_1
        交换机1MAC地址4_2
        交换机1MAC地址4_3

        交换机2列表数
        交换机2MAC地址1_1
        交换机2MAC地址1_2
        交换机2MAC地址1_3
        交换机2MAC地址2_1
        交换机2MAC地址2_2
        交换机2MAC地址2_3
        交换机2MAC地址3_1
        交换机2MAC地址3_2
        交换机2MAC地址3_3
        交换机2MAC地址4_1
        交换机2MAC地址4_2
        交换机2MAC地址4_3

        安全级报警动作使能
        历史数据记录间隔
        ''' <summary>
        ''' U盘使能 is 104. The two following members at 105 and 106 separate it from 历史数据记录间隔 at 103.
        ''' </summary>
        U盘使能
        停机中再开机
        自检异常选择
        ''' <summary>
        ''' U盘数据记录间隔 is 107, and the last two settings take 108 and 109, giving 总数 110.
        ''' </summary>
        U盘数据记录间隔
        环网断开报警使能
        安全模式带载使能

        总数
    End Enum

    ''' <summary>
    ''' Eleven switch settings take 0 to 10, and 总数 is 11.
    ''' </summary>
    Enum Config_Switch '置Addr_Config_Switch=2100
        合闸时间
        分闸时间
        开关失败动作
        电磁阀合闸时间
        电磁阀分闸时间
        半自动智能分闸
        开关动作时间
        开关储能时间
        开关失败使能
        开关反馈故障使能
        开关反馈故障动作


        总数
    End Enum

    ''' <summary>
    ''' 保留89 and 保留121 sit at offsets 89 and 121, matching their names. They therefore act as
    ''' checks: a member added or removed before them makes name and value disagree. 总数 is 151.
    ''' </summary>
    Enum Config_Sync '置Addr_Config_Sync=2400
        不带电母排电压
        同步电压差
        同步正频差
        同步负频差
        同步相角差
        相位补偿
        同步失败时间
        同步失败动作
        差频
        ''' <summary>
        ''' The GOV parameters take 9 to 27 and the 相位 parameters take 28 to 35.
        ''' </summary>
        GOV输出类型
        GOV反向输出使能
        GOV装载时动作
        GOV中心电压SW1
        GOV电压范围SW2
        GOV同步模拟量控制增益
        GOV同步模拟量控制稳定度
        GOV同步模拟量控制变化率
        GOV同步继电器调节周期
        GOV同步继电器控制最小调节脉冲
        GOV同步继电器控制增益
        GOV同步继电器控制不工作区
        GOV负载模拟量控制增益
        GOV负载模拟量控制稳定度
        GOV负载模拟量控制变化率
        GOV负载继电器控制调节周期
        GOV负载继电器控制最小调节脉冲
        GOV负载继电器控制增益
        GOV负载继电器控制不工作区
        相位稳定时间
        相位模拟量控制增益
        相位模拟量控制稳定度
        相位模拟量控制变化率
        相位继电器控制调节周期
        相位继电器控制最小调节脉冲
        相位继电器控制增益
        相位继电器控制不工作区
        ''' <summary>
        ''' The AVR parameters take 36 to 54 in the same slot order as the GOV block, so each AVR
        ''' member is its GOV counterpart plus 27. For example, GOV输出类型 is 9 and AVR输出类型 is 36.
        ''' </summary>
        AVR输出类型
        AVR反向输出使能
        AVR装载时动作
        AVR中心电压SW1
        AVR电压范围SW2
        AVR同步模拟量控制增益
        AVR同步模拟量控制稳定度
        AVR同步模拟量控制变化率
        AVR同步继电器控制调节周期
        AVR同步继电器控制最小调节脉冲
        AVR同步继电器控制增益
        AVR同步继电器控制不工作区
        AVR负载模拟量控制增益
        AVR负载模拟量控制稳定度
        AVR负载模拟量控制变化率
        AVR负载继电器控制调节周期
        AVR负载继电器控制最小调节脉冲
        AVR负载继电器控制增益
        AVR负载继电器控制不工作区

        母排失电开机数
        母排失电开机运行时间
        短路合闸次数 '用于母排合闸有无故障
        母排失电后模式
        保留运行机组数
        最大在网机组数
        禁止全船失电
        连续供电
        开机选项
        值班运行时间
        调度开机模式
        开机的最大负载百分比
        停机的最小负载百分比
        剩余开机功率   '定功率
        剩余停机功率   '定功率
        快速开停机使能
        快速开机的最大负载百分比
        快速停机的最小负载百分比
        剩余快速开机功率   '定功率
        剩余快速停机功率   '定功率
        负载P反馈系数
        负载Q反馈系数
        最小带载百分比

        优先级立即生效
        最高优先级使能
        系统模式切换
        半自动模式智能使能

        有功调节限制
        无功调节限制

        ''' <summary>
        ''' The four SG limits take 84 to 87, after the 有功/无功 regulation limits at 82 and 83.
        ''' </summary>
        SG_DG最大并网时间
        SG固定功率模式DG最小带载
        SG固定功率模式SG最大带载
        SG负载接收模式SG最大带载

        ''' <summary>
        ''' SG带载时DG停机卸载百分比 is 88, directly before 保留89.
        ''' </summary>
        SG带载时DG停机卸载百分比

        保留89

        轴发最大并联主发机组数
        母排分段总数
        ''' <summary>
        ''' The five BTB position members take 92 to 96. The twelve 母排n机组ID members follow from 98
        ''' to 109.
        ''' </summary>
        BTB母联开关1所在母排段位置
        BTB母联开关2所在母排段位置
        BTB母联开关3所在母排段位置
        BTB母联开关4所在母排段位置
        BTB母联开关5所在母排段位置
        环形母排使能
        母排1机组ID1
        母排1机组ID2
        母排2机组ID1
        母排2机组ID2
        母排3机组ID1
        母排3机组ID2
        母排4机组ID1
        母排4机组ID2
        母排5机组ID1
        母排5机组ID2
        母排6机组ID1
        母排6机组ID2
        母联开关1_2同级开关个数
        母联开关3_4同级开关个数
        母联开关5_6同级开关个数
        自动环网合闸使能

        ''' <summary>
        ''' The BTB unload-failure enable, value and delay are 114 to 116.
        ''' </summary>
        BTB卸载失败使能
        BTB卸载失败值
        BTB卸载失败延时

        发电容量不足报警延时
        发电容量不足报警动作

        有功分配权重
        无功分配权重
        保留121 '有功分配不匹配阈值 (多有载机组下垂时用，超差启动2S)

        频率下垂使能
        频率下垂空载
        频率下垂满载
        电压下垂使能
        电压下垂空载
        电压下垂满载

        有功输出模式
        无功输出模式
        模拟量控制失效动作
        固定功率输出有功百分比
        固定功率输出无功控制选择
        固定功率输出无功百分比
        固定功率输出功率因数

        固定有功功率输出输出最小值
        固定有功功率输出输出最小值延时值
        固定有功功率输出输出最大值
        固定有功功率输出输出最大值延时值

        固定无功功率输出输出最小值
        固定无功功率输出输出最小值延时值
        固定无功功率输出输出最大值
        固定无功功率输出输出最大值延时值

        保留功率1
        保留功率2
        保留功率3

        外部控制使能
        岸电接收最大带载百分比
        岸电最大并联主发机组数
        变压器模式使能
        ''' <summary>
        ''' SC_DG最大并网时间 is the last setting at 150, which is why 总数 is 151.
        ''' </summary>
        SC_DG最大并网时间

        总数
    End Enum

    ''' <summary>
    ''' The first line is a comment, not a member, so 机旁模块类型 is 0 and 总数 is 4.
    ''' </summary>
    Enum Config_NTMachine  '置Addr_Config_NTMachine=2600
        '遥控配置
        机旁模块类型
        发动机模块控制使能
        报警延时
        报警类型和范围
        总数
    End Enum

    ''' <summary>
    ''' The layout differs from Config_Module even where names repeat: 模块通信地址 is 0 here but 1 there.
    ''' 保留21 and 保留22 fall at 21 and 22. 总数 is 43.
    ''' </summary>
    Enum Config_Show '置Addr_Config_Show =2700
        模块通信地址
        模块语言选择
        模块密码设置
        背光时间
        亮度
        ''' <summary>
        ''' The RS485 baud rate is 5 and the stop bits are 6, directly after 亮度 at 4.
        ''' </summary>
        RS485通信波特率
        RS485通信停止位 '1字节，0-1位停止位，1-2位停止位

        网络使能
        ''' <summary>
        ''' 网络使能 is 7, and the IP address pair is 8 and 9.
        ''' </summary>
        IP地址1
        IP地址2
        子网掩码1
        子网掩码2
        默认网关1
        默认网关2

        ''' <summary>
        ''' The DNS pair is 14 and 15.
        ''' </summary>
        DNS地址1
        DNS地址2

        ''' <summary>
        ''' The three MAC members take 16 to 18. The output slots then start at 19.
        ''' </summary>
        MAC地址1
        MAC地址2
        MAC地址3


        输出口有效类型
        输出口设置
        保留21
        保留22

        开机界面使能
        开机界面延时
        软件版本
        硬件版本
        发布年
        发布月
        发布日
        对应PC版本L
        对应PC版本H
        软件版本L
        软件版本H
        显示修正版本号
        对应上位机修正版本号
        ''' <summary>
        ''' USBHost输出高使能 is 36 and 显示模块不控制使能 is 37.
        ''' </summary>
        USBHost输出高使能
        显示模块不控制使能
        ''' <summary>
        ''' The ETHERNET lock enables are 38 and 39.
        ''' </summary>
        ETHERNET1锁定使能
        ETHERNET2锁定使能
        ''' <summary>
        ''' The USB lock members are 40 and 41, and 通讯加密使能 follows at 42.
        ''' </summary>
        USB_DEVICE锁定使能
        USBHOST锁定使能
        通讯加密使能
        总数
    End Enum

    ''' <summary>
    ''' The extension module settings take 0 to 5. 保留6 to 保留29 equal their offsets, and the two
    ''' switch lists fill 30 to 55. The password and lock tail starts at 56, and 总数 is 74.
    ''' </summary>
    Enum Config_9500 '置Addr_Config_9500=9500
        输入扩展模块DIN16_3使能
        输入扩展模块DIN16_3报警延时
        输入扩展模块DIN16_3报警类型
        输出扩展模块DOUT16_3使能
        输出扩展模块DOUT16_3报警延时
        输出扩展模块DOUT16_3报警类型
        保留6
        保留7
        保留8
        保留9
        保留10
        保留11
        保留12
        保留13
        保留14
        保留15
        保留16
        保留17
        保留18
        保留19
        保留20
        保留21
        保留22
        保留23
        保留24
        保留25
        保留26
        保留27
        保留28
        保留29

        交换机1列表数
        交换机1MAC地址1_1
        交换机1MAC地址1_2
        交换机1MAC地址1_3
        交换机1MAC地址2_1
        交换机1MAC地址2_2
        交换机1MAC地址2_3
        交换机1MAC地址3_1
        交换机1MAC地址3_2
        交换机1MAC地址3_3
        交换机1MAC地址4_1
        交换机1MAC地址4_2
        交换机1MAC地址4_3

        交换机2列表数
        交换机2MAC地址1_1
        交换机2MAC地址1_2
        交换机2MAC地址1_3
        交换机2MAC地址2_1
        交换机2MAC地址2_2
        交换机2MAC地址2_3
        交换机2MAC地址3_1
        交换机2MAC地址3_2
        交换机2MAC地址3_3
        交换机2MAC地址4_1
        交换机2MAC地址4_2
        交换机2MAC地址4_3

        管理员密码1_2
        管理员密码3_4
        管理员密码5_6
        技术员密码1_2
        技术员密码3_4
        技术员密码5_6
        操作员密码1_2
        操作员密码3_4
        操作员密码5_6
        ''' <summary>
        ''' In this enum USB_DEVICE锁定使能 is 65, USBHOST锁定 is 66 and ETHERNET1 to ETHERNET4 are 67 to
        ''' 70.
        ''' </summary>
        USB_DEVICE锁定使能
        USBHOST锁定
        ETHERNET1锁定使能
        ETHERNET2锁定使能
        ETHERNET3锁定使能
        ETHERNET4锁定使能
        通讯加密使能
        技术员使能
        操作员使能
        总数
    End Enum

    ''' <summary>
    ''' Lists the same members in the same order as Config_9500 from 管理员密码1_2 onward, so each value
    ''' here plus 56 gives the Config_9500 value. For example, USBHOST锁定 is 10 here and 66 there.
    ''' Editing one enum without the other breaks that match.
    ''' </summary>
    Enum Config_Password
        管理员密码1_2
        管理员密码3_4
        管理员密码5_6
        技术员密码1_2
        技术员密码3_4
        技术员密码5_6
        操作员密码1_2
        操作员密码3_4
        操作员密码5_6
        ''' <summary>
        ''' USB_DEVICE锁定使能 is 9 here. The three enable flags end at 17, giving 总数 18.
        ''' </summary>
        USB_DEVICE锁定使能
        USBHOST锁定
        ETHERNET1锁定使能
        ETHERNET2锁定使能
        ETHERNET3锁定使能
        ETHERNET4锁定使能
        通讯加密使能
        技术员使能
        操作员使能
        总数
    End Enum

    ''' <summary>
    ''' Each group's first member sits at a fixed offset: the 20 input ports at 0 to 19, the PLC
    ''' functions at 20 to 39, the 20 output ports at 40 to 59 and the descriptors at 60 to 64. 总数
    ''' is 170.
    ''' </summary>
    Enum Config_Strings
        输入口1
        输入口2
        输入口3
        输入口4
        输入口5
        输入口6
        输入口7
        输入口8
        输入口9
        输入口10
        输入口11
        输入口12
        输入口13
        输入口14
        输入口15
        输入口16
        输入口17
        输入口18
        输入口19
        输入口20

        ''' <summary>
        ''' PLC功能函数n is 19 + n, so the twenty entries run from 20 to 39.
        ''' </summary>
        PLC功能函数1
        PLC功能函数2
        PLC功能函数3
        PLC功能函数4
        PLC功能函数5
        PLC功能函数6
        PLC功能函数7
        PLC功能函数8
        PLC功能函数9
        PLC功能函数10
        PLC功能函数11
        PLC功能函数12
        PLC功能函数13
        PLC功能函数14
        PLC功能函数15
        PLC功能函数16
        PLC功能函数17
        PLC功能函数18
        PLC功能函数19
        PLC功能函数20

        输出口1
        输出口2
        输出口3
        输出口4
        输出口5
        输出口6
        输出口7
        输出口8
        输出口9
        输出口10
        输出口11
        输出口12
        输出口13
        输出口14
        输出口15
        输出口16
        输出口17
        输出口18
        输出口19
        输出口20

        控制器描述符1
        控制器描述符2
        控制器描述符3
        控制器描述符4
        控制器描述符5

        ''' <summary>
        ''' AI1 and AI2 are 65 and 66. The four 重载 take 67 to 70 and the three 非重要负载 take 71 to 73.
        ''' </summary>
        AI1
        AI2

        重载1
        重载2
        重载3
        重载4

        非重要负载1
        非重要负载2
        非重要负载3

        ''' <summary>
        ''' The extension groups are ordered by module, DIN16_1 then DOUT16_1 then LA16_1, and only
        ''' then the _2 modules. The Addr_Config_* fields instead group by module type. DIN16_1
        ''' ports take 74 to 89.
        ''' </summary>
        DIN16_1输入口1
        DIN16_1输入口2
        DIN16_1输入口3
        DIN16_1输入口4
        DIN16_1输入口5
        DIN16_1输入口6
        DIN16_1输入口7
        DIN16_1输入口8
        DIN16_1输入口9
        DIN16_1输入口10
        DIN16_1输入口11
        DIN16_1输入口12
        DIN16_1输入口13
        DIN16_1输入口14
        DIN16_1输入口15
        DIN16_1输入口16

        ''' <summary>
        ''' DOUT16_1 ports take 90 to 105.
        ''' </summary>
        DOUT16_1输出口1
        DOUT16_1输出口2
        DOUT16_1输出口3
        DOUT16_1输出口4
        DOUT16_1输出口5
        DOUT16_1输出口6
        DOUT16_1输出口7
        DOUT16_1输出口8
        DOUT16_1输出口9
        DOUT16_1输出口10
        DOUT16_1输出口11
        DOUT16_1输出口12
        DOUT16_1输出口13
        DOUT16_1输出口14
        DOUT16_1输出口15
        DOUT16_1输出口16

        ''' <summary>
        ''' LA16_1 ports take 106 to 121.
        ''' </summary>
        LA16_1输出口1
        LA16_1输出口2
        LA16_1输出口3
        LA16_1输出口4
        LA16_1输出口5
        LA16_1输出口6
        LA16_1输出口7
        LA16_1输出口8
        LA16_1输出口9
        LA16_1输出口10
        LA16_1输出口11
        LA16_1输出口12
        LA16_1输出口13
        LA16_1输出口14
        LA16_1输出口15
        LA16_1输出口16

        ''' <summary>
        ''' DIN16_2 ports take 122 to 137.
        ''' </summary>
        DIN16_2输入口1
        DIN16_2输入口2
        DIN16_2输入口3
        DIN16_2输入口4
        DIN16_2输入口5
        DIN16_2输入口6
        DIN16_2输入口7
        DIN16_2输入口8
        DIN16_2输入口9
        DIN16_2输入口10
        DIN16_2输入口11
        DIN16_2输入口12
        DIN16_2输入口13
        DIN16_2输入口14
        DIN16_2输入口15
        DIN16_2输入口16

        ''' <summary>
        ''' DOUT16_2 ports take 138 to 153.
        ''' </summary>
        DOUT16_2输出口1
        DOUT16_2输出口2
        DOUT16_2输出口3
        DOUT16_2输出口4
        DOUT16_2输出口5
        DOUT16_2输出口6
        DOUT16_2输出口7
        DOUT16_2输出口8
        DOUT16_2输出口9
        DOUT16_2输出口10
        DOUT16_2输出口11
        DOUT16_2输出口12
        DOUT16_2输出口13
        DOUT16_2输出口14
        DOUT16_2输出口15
        DOUT16_2输出口16

        ''' <summary>
        ''' LA16_2 ports take 154 to 169, the last values before 总数.
        ''' </summary>
        LA16_2输出口1
        LA16_2输出口2
        LA16_2输出口3
        LA16_2输出口4
        LA16_2输出口5
        LA16_2输出口6
        LA16_2输出口7
        LA16_2输出口8
        LA16_2输出口9
        LA16_2输出口10
        LA16_2输出口11
        LA16_2输出口12
        LA16_2输出口13
        LA16_2输出口14
        LA16_2输出口15
        LA16_2输出口16

        总数
    End Enum

    ''' <summary>
    ''' The only member is 总数, which is 0, because the other line is a comment.
    ''' </summary>
    Enum Config_RealTAlarm
        '延迟停机报警配置
        总数
    End Enum

    ''' <summary>
    ''' There are twelve runs, voltage first and then current. Each phase has 22 harmonic entries,
    ''' then each phase has 96 sample entries. The whole voltage half takes 354 offsets, so each
    ''' current member equals its voltage counterpart plus 354, and 总数 is 708.
    ''' </summary>
    Enum Config_XieBo '置Addr_Config_XieBo=8000
        Ua谐波1
        Ua谐波2
        Ua谐波3
        Ua谐波4
        Ua谐波5
        Ua谐波6
        Ua谐波7
        Ua谐波8
        Ua谐波9
        Ua谐波10
        Ua谐波11
        Ua谐波12
        Ua谐波13
        Ua谐波14
        Ua谐波15
        Ua谐波16
        Ua谐波17
        Ua谐波18
        Ua谐波19
        Ua谐波20
        Ua谐波21
        Ua谐波22
        Ub谐波1
        Ub谐波2
        Ub谐波3
        Ub谐波4
        Ub谐波5
        Ub谐波6
        Ub谐波7
        Ub谐波8
        Ub谐波9
        Ub谐波10
        Ub谐波11
        Ub谐波12
        Ub谐波13
        Ub谐波14
        Ub谐波15
        Ub谐波16
        Ub谐波17
        Ub谐波18
        Ub谐波19
        Ub谐波20
        Ub谐波21
        Ub谐波22
        Uc谐波1
        Uc谐波2
        Uc谐波3
        Uc谐波4
        Uc谐波5
        Uc谐波6
        Uc谐波7
        Uc谐波8
        Uc谐波9
        Uc谐波10
        Uc谐波11
        Uc谐波12
        Uc谐波13
        Uc谐波14
        Uc谐波15
        Uc谐波16
        Uc谐波17
        Uc谐波18
        Uc谐波19
        Uc谐波20
        Uc谐波21
        Uc谐波22

        ''' <summary>
        ''' Ua1 is 66, right after the 66 harmonic entries for the three voltage phases (0 to 65).
        ''' </summary>
        Ua1
        Ua2
        Ua3
        Ua4
        Ua5
        Ua6
        Ua7
        Ua8
        Ua9
        Ua10
        Ua11
        Ua12
        Ua13
        Ua14
        Ua15
        Ua16
        Ua17
        Ua18
        Ua19
        Ua20
        Ua21
        Ua22
        Ua23
        Ua24
        Ua25
        Ua26
        Ua27
        Ua28
        Ua29
        Ua30
        Ua31
        Ua32
        Ua33
        Ua34
        Ua35
        Ua36
        Ua37
        Ua38
        Ua39
        Ua40
        Ua41
        Ua42
        Ua43
        Ua44
        Ua45
        Ua46
        Ua47
        Ua48
        Ua49
        Ua50
        Ua51
        Ua52
        Ua53
        Ua54
        Ua55
        Ua56
        Ua57
        Ua58
        Ua59
        Ua60
        Ua61
        Ua62
        Ua63
        Ua64
        Ua65
        Ua66
        Ua67
        Ua68
        Ua69
        Ua70
        Ua71
        Ua72
        Ua73
        Ua74
        Ua75
        Ua76
        Ua77
        Ua78
        Ua79
        Ua80
        Ua81
        Ua82
        Ua83
        Ua84
        Ua85
        Ua86
        Ua87
        Ua88
        Ua89
        Ua90
        Ua91
        Ua92
        Ua93
        Ua94
        Ua95
        Ua96

        ''' <summary>
        ''' Ub1 is 162, 96 after Ua1.
        ''' </summary>
        Ub1
        Ub2
        Ub3
        Ub4
        Ub5
        Ub6
        Ub7
        Ub8
        Ub9
        Ub10
        Ub11
        Ub12
        Ub13
        Ub14
        Ub15
        Ub16
        Ub17
        Ub18
        Ub19
        Ub20
        Ub21
        Ub22
        Ub23
        Ub24
        Ub25
        Ub26
        Ub27
        Ub28
        Ub29
        Ub30
        Ub31
        Ub32
        Ub33
        Ub34
        Ub35
        Ub36
        Ub37
        Ub38
        Ub39
        Ub40
        Ub41
        Ub42
        Ub43
        Ub44
        Ub45
        Ub46
        Ub47
        Ub48
        Ub49
        Ub50
        Ub51
        Ub52
        Ub53
        Ub54
        Ub55
        Ub56
        Ub57
        Ub58
        Ub59
        Ub60
        Ub61
        Ub62
        Ub63
        Ub64
        Ub65
        Ub66
        Ub67
        Ub68
        Ub69
        Ub70
        Ub71
        Ub72
        Ub73
        Ub74
        Ub75
        Ub76
        Ub77
        Ub78
        Ub79
        Ub80
        Ub81
        Ub82
        Ub83
        Ub84
        Ub85
        Ub86
        Ub87
        Ub88
        Ub89
        Ub90
        Ub91
        Ub92
        Ub93
        Ub94
        Ub95
        Ub96

        ''' <summary>
        ''' Uc1 is 258. The Uc run ends at 353.
        ''' </summary>
        Uc1
        Uc2
        Uc3
        Uc4
        Uc5
        Uc6
        Uc7
        Uc8
        Uc9
        Uc10
        Uc11
        Uc12
        Uc13
        Uc14
        Uc15
        Uc16
        Uc17
        Uc18
        Uc19
        Uc20
        Uc21
        Uc22
        Uc23
        Uc24
        Uc25
        Uc26
        Uc27
        Uc28
        Uc29
        Uc30
        Uc31
        Uc32
        Uc33
        Uc34
        Uc35
        Uc36
        Uc37
        Uc38
        Uc39
        Uc40
        Uc41
        Uc42
        Uc43
        Uc44
        Uc45
        Uc46
        Uc47
        Uc48
        Uc49
        Uc50
        Uc51
        Uc52
        Uc53
        Uc54
        Uc55
        Uc56
        Uc57
        Uc58
        Uc59
        Uc60
        Uc61
        Uc62
        Uc63
        Uc64
        Uc65
        Uc66
        Uc67
        Uc68
        Uc69
        Uc70
        Uc71
        Uc72
        Uc73
        Uc74
        Uc75
        Uc76
        Uc77
        Uc78
        Uc79
        Uc80
        Uc81
        Uc82
        Uc83
        Uc84
        Uc85
        Uc86
        Uc87
        Uc88
        Uc89
        Uc90
        Uc91
        Uc92
        Uc93
        Uc94
        Uc95
        Uc96

        ''' <summary>
        ''' Ia谐波1 is 354, which begins the current half.
        ''' </summary>
        Ia谐波1
        Ia谐波2
        Ia谐波3
        Ia谐波4
        Ia谐波5
        Ia谐波6
        Ia谐波7
        Ia谐波8
        Ia谐波9
        Ia谐波10
        Ia谐波11
        Ia谐波12
        Ia谐波13
        Ia谐波14
        Ia谐波15
        Ia谐波16
        Ia谐波17
        Ia谐波18
        Ia谐波19
        Ia谐波20
        Ia谐波21
        Ia谐波22
        Ib谐波1
        Ib谐波2
        Ib谐波3
        Ib谐波4
        Ib谐波5
        Ib谐波6
        Ib谐波7
        Ib谐波8
        Ib谐波9
        Ib谐波10
        Ib谐波11
        Ib谐波12
        Ib谐波13
        Ib谐波14
        Ib谐波15
        Ib谐波16
        Ib谐波17
        Ib谐波18
        Ib谐波19
        Ib谐波20
        Ib谐波21
        Ib谐波22
        Ic谐波1
        Ic谐波2
        Ic谐波3
        Ic谐波4
        Ic谐波5
        Ic谐波6
        Ic谐波7
        Ic谐波8
        Ic谐波9
        Ic谐波10
        Ic谐波11
        Ic谐波12
        Ic谐波13
        Ic谐波14
        Ic谐波15
        Ic谐波16
        Ic谐波17
        Ic谐波18
        Ic谐波19
        Ic谐波20
        Ic谐波21
        Ic谐波22

        ''' <summary>
        ''' Ia1 is 420, which is 354 more than Ua1.
        ''' </summary>
        Ia1
        Ia2
        Ia3
        Ia4
        Ia5
        Ia6
        Ia7
        Ia8
        Ia9
        Ia10
        Ia11
        Ia12
        Ia13
        Ia14
        Ia15
        Ia16
        Ia17
        Ia18
        Ia19
        Ia20
        Ia21
        Ia22
        Ia23
        Ia24
        Ia25
        Ia26
        Ia27
        Ia28
        Ia29
        Ia30
        Ia31
        Ia32
        Ia33
        Ia34
        Ia35
        Ia36
        Ia37
        Ia38
        Ia39
        Ia40
        Ia41
        Ia42
        Ia43
        Ia44
        Ia45
        Ia46
        Ia47
        Ia48
        Ia49
        Ia50
        Ia51
        Ia52
        Ia53
        Ia54
        Ia55
        Ia56
        Ia57
        Ia58
        Ia59
        Ia60
        Ia61
        Ia62
        Ia63
        Ia64
        Ia65
        Ia66
        Ia67
        Ia68
        Ia69
        Ia70
        Ia71
        Ia72
        Ia73
        Ia74
        Ia75
        Ia76
        Ia77
        Ia78
        Ia79
        Ia80
        Ia81
        Ia82
        Ia83
        Ia84
        Ia85
        Ia86
        Ia87
        Ia88
        Ia89
        Ia90
        Ia91
        Ia92
        Ia93
        Ia94
        Ia95
        Ia96

        ''' <summary>
        ''' Ib1 is 516.
        ''' </summary>
        Ib1
        Ib2
        Ib3
        Ib4
        Ib5
        Ib6
        Ib7
        Ib8
        Ib9
        Ib10
        Ib11
        Ib12
        Ib13
        Ib14
        Ib15
        Ib16
        Ib17
        Ib18
        Ib19
        Ib20
        Ib21
        Ib22
        Ib23
        Ib24
        Ib25
        Ib26
        Ib27
        Ib28
        Ib29
        Ib30
        Ib31
        Ib32
        Ib33
        Ib34
        Ib35
        Ib36
        Ib37
        Ib38
        Ib39
        Ib40
        Ib41
        Ib42
        Ib43
        Ib44
        Ib45
        Ib46
        Ib47
        Ib48
        Ib49
        Ib50
        Ib51
        Ib52
        Ib53
        Ib54
        Ib55
        Ib56
        Ib57
        Ib58
        Ib59
        Ib60
        Ib61
        Ib62
        Ib63
        Ib64
        Ib65
        Ib66
        Ib67
        Ib68
        Ib69
        Ib70
        Ib71
        Ib72
        Ib73
        Ib74
        Ib75
        Ib76
        Ib77
        Ib78
        Ib79
        Ib80
        Ib81
        Ib82
        Ib83
        Ib84
        Ib85
        Ib86
        Ib87
        Ib88
        Ib89
        Ib90
        Ib91
        Ib92
        Ib93
        Ib94
        Ib95
        Ib96

        ''' <summary>
        ''' Ic1 is 612, and Ic96 is 707.
        ''' </summary>
        Ic1
        Ic2
        Ic3
        Ic4
        Ic5
        Ic6
        Ic7
        Ic8
        Ic9
        Ic10
        Ic11
        Ic12
        Ic13
        Ic14
        Ic15
        Ic16
        Ic17
        Ic18
        Ic19
        Ic20
        Ic21
        Ic22
        Ic23
        Ic24
        Ic25
        Ic26
        Ic27
        Ic28
        Ic29
        Ic30
        Ic31
        Ic32
        Ic33
        Ic34
        Ic35
        Ic36
        Ic37
        Ic38
        Ic39
        Ic40
        Ic41
        Ic42
        Ic43
        Ic44
        Ic45
        Ic46
        Ic47
        Ic48
        Ic49
        Ic50
        Ic51
        Ic52
        Ic53
        Ic54
        Ic55
        Ic56
        Ic57
        Ic58
        Ic59
        Ic60
        Ic61
        Ic62
        Ic63
        Ic64
        Ic65
        Ic66
        Ic67
        Ic68
        Ic69
        Ic70
        Ic71
        Ic72
        Ic73
        Ic74
        Ic75
        Ic76
        Ic77
        Ic78
        Ic79
        Ic80
        Ic81
        Ic82
        Ic83
        Ic84
        Ic85
        Ic86
        Ic87
        Ic88
        Ic89
        Ic90
        Ic91
        Ic92
        Ic93
        Ic94
        Ic95
        Ic96

        总数
    End Enum

    ''' <summary>
    ''' Every marker except 密码 has an explicit value, so each marks the start of a range that runs
    ''' to the next marker. For example, Gen at 11 and Load at 24 leave offsets 11 to 23 for Gen.
    ''' Reordering lines does not change values, but changing one value resizes both neighbouring
    ''' ranges.
    ''' </summary>
    Enum Config_UseConfig1 '置Addr_Config_UseConfig1=5000
        '1-密码,        (PC写入后，控制器有密码锁定；屏不能判断密码)
        密码

        '1-母排标记,     (密码解锁后，屏开始写母排标记；读到锁定不能再读其他标记)
        Bus = 1

        '1-发电机标记   (密码解锁后，屏开始写发电机标记；读到锁定不能再读其他标记)
        Gen = 11

        ''' <summary>
        ''' The Load range covers 24 to 39, the widest of the early markers.
        ''' </summary>
        Load = 24

        ''' <summary>
        ''' Timer covers only 40 to 43 before Sensor starts.
        ''' </summary>
        Timer = 40

        ''' <summary>
        ''' Sensor covers 44 to 53.
        ''' </summary>
        Sensor = 44

        ''' <summary>
        ''' Input covers 54 to 63, and Output covers 64 to 70.
        ''' </summary>
        Input = 54
        Output = 64

        ''' <summary>
        ''' Aoutput covers 71 to 74, Ats covers 75 to 81 and Modul covers 82 to 94.
        ''' </summary>
        Aoutput = 71
        Ats = 75
        Modul = 82

        ''' <summary>
        ''' Sync covers 95 to 107.
        ''' </summary>
        Sync = 95

        ''' <summary>
        ''' Engine covers 108 to 114, ending before Display at 115.
        ''' </summary>
        Engine = 108

        '1-显示模块标记
        Display = 115
        ''' <summary>
        ''' The two input extension markers each span 7 offsets, 128 to 134 and 135 to 141.
        ''' </summary>
        Ext1Input = 128
        Ext2Input = 135

        ''' <summary>
        ''' The output and LED extension markers continue in steps of 7, from 142 up to Ext2Led at
        ''' 163, which runs to 169.
        ''' </summary>
        Ext1Output = 142
        Ext2Output = 149
        Ext1Led = 156
        Ext2Led = 163

        ''' <summary>
        ''' customData covers 32 offsets, 170 to 201, the largest single range.
        ''' </summary>
        customData = 170

        自定义输出 = 202

        自定义总线数据 = 215

        字符串 = 228

        ''' <summary>
        ''' Other starts at 244 and covers the last 12 offsets before 总数 = 256.
        ''' </summary>
        Other = 244

        总数 = 256 '必须小于二进制表示范围
    End Enum


    ''' <summary>
    ''' 1 * 100 is a constant expression, so 总数 is 100.
    ''' </summary>
    Enum Config_BusDefine ' Addr_Config_Bus
        总数 = 1 * 100
    End Enum


    ''' <summary>
    ''' The leading line is a comment, so 遥控开机按键 is 0. 没有按键按下 is 19, and 遥控输出口n输出 equals 19 + n,
    ''' running to 39. 外部PMS自动模式 is 40. There is no 总数 member.
    ''' </summary>
    Enum Fun_05
        '遥控命令对应的开关量地址 85
        遥控开机按键
        遥控停机按键
        保留2
        遥控自动按键
        遥控半自动按键
        遥控发电合闸按键
        遥控发电分闸按键
        遥控上翻按键
        遥控下翻按键
        保留9
        保留10
        遥控确定按键_翻页按键
        遥控1键优先级按键
        应答
        遥控报警复位
        遥控轻载有效
        保留16
        遥控报警静音
        保留18
        没有按键按下
        遥控输出口1输出
        遥控输出口2输出
        遥控输出口3输出
        遥控输出口4输出
        遥控输出口5输出
        遥控输出口6输出
        遥控输出口7输出
        遥控输出口8输出
        遥控输出口9输出
        遥控输出口10输出
        遥控输出口11输出
        遥控输出口12输出
        遥控输出口13输出
        遥控输出口14输出
        遥控输出口15输出
        遥控输出口16输出
        遥控输出口17输出
        遥控输出口18输出
        遥控输出口19输出
        遥控输出口20输出
        '转存40
        外部PMS自动模式

    End Enum

    '声明各开关量状态地址602开始
    Enum JianKong142
        输入口1状态 '0
        输入口2状态
        输入口3状态
        输入口4状态
        输入口5状态
        输入口6状态
        输入口7状态
        输入口8状态
        输入口9状态
        输入口10状态
        输入口11状态
        输入口12状态
        输入口13状态
        输入口14状态
        输入口15状态
        输入口16状态
    End Enum
    ''' <summary>
    ''' The six input states take 0 to 5. 保留1 to 保留10 then take 6 to 15, so each reserved name's
    ''' number is 5 less than its value.
    ''' </summary>
    Enum JianKong143
        输入口17状态 '0
        输入口18状态
        输入口19状态
        输入口20状态
        输入口21状态
        输入口22状态
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
    End Enum
    ''' <summary>
    ''' Output port n's state is n − 1, for all sixteen members.
    ''' </summary>
    Enum JianKong144
        输出口1状态 '0
        输出口2状态
        输出口3状态
        输出口4状态
        输出口5状态
        输出口6状态
        输出口7状态
        输出口8状态
        输出口9状态
        输出口10状态
        输出口11状态
        输出口12状态
        输出口13状态
        输出口14状态
        输出口15状态
        输出口16状态
    End Enum
    ''' <summary>
    ''' As in JianKong143, ports 17 to 22 take 0 to 5 and the reserved members take 6 to 14. The
    ''' last slot, 15, is 显示输出口状态 instead of a tenth reserved member.
    ''' </summary>
    Enum JianKong145
        输出口17状态 '0
        输出口18状态
        输出口19状态
        输出口20状态
        输出口21状态
        输出口22状态
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        显示输出口状态
    End Enum
    ''' <summary>
    ''' Port n is n − 1. JianKong147 to JianKong151 below use the same 0 to 15 numbering for the
    ''' other extension modules.
    ''' </summary>
    Enum JianKong146
        DIN16_1输入口1状态 '0
        DIN16_1输入口2状态
        DIN16_1输入口3状态
        DIN16_1输入口4状态
        DIN16_1输入口5状态
        DIN16_1输入口6状态
        DIN16_1输入口7状态
        DIN16_1输入口8状态
        DIN16_1输入口9状态
        DIN16_1输入口10状态
        DIN16_1输入口11状态
        DIN16_1输入口12状态
        DIN16_1输入口13状态
        DIN16_1输入口14状态
        DIN16_1输入口15状态
        DIN16_1输入口16状态
    End Enum
    ''' <summary>
    ''' DIN16_2 port n is n − 1.
    ''' </summary>
    Enum JianKong147
        DIN16_2输入口1状态 '0
        DIN16_2输入口2状态
        DIN16_2输入口3状态
        DIN16_2输入口4状态
        DIN16_2输入口5状态
        DIN16_2输入口6状态
        DIN16_2输入口7状态
        DIN16_2输入口8状态
        DIN16_2输入口9状态
        DIN16_2输入口10状态
        DIN16_2输入口11状态
        DIN16_2输入口12状态
        DIN16_2输入口13状态
        DIN16_2输入口14状态
        DIN16_2输入口15状态
        DIN16_2输入口16状态
    End Enum
    ''' <summary>
    ''' DOUT16_1 port n is n − 1.
    ''' </summary>
    Enum JianKong148
        DOUT16_1输出口1状态 '0
        DOUT16_1输出口2状态
        DOUT16_1输出口3状态
        DOUT16_1输出口4状态
        DOUT16_1输出口5状态
        DOUT16_1输出口6状态
        DOUT16_1输出口7状态
        DOUT16_1输出口8状态
        DOUT16_1输出口9状态
        DOUT16_1输出口10状态
        DOUT16_1输出口11状态
        DOUT16_1输出口12状态
        DOUT16_1输出口13状态
        DOUT16_1输出口14状态
        DOUT16_1输出口15状态
        DOUT16_1输出口16状态
    End Enum
    ''' <summary>
    ''' DOUT16_2 port n is n − 1.
    ''' </summary>
    Enum JianKong149
        DOUT16_2输出口1状态 '0
        DOUT16_2输出口2状态
        DOUT16_2输出口3状态
        DOUT16_2输出口4状态
        DOUT16_2输出口5状态
        DOUT16_2输出口6状态
        DOUT16_2输出口7状态
        DOUT16_2输出口8状态
        DOUT16_2输出口9状态
        DOUT16_2输出口10状态
        DOUT16_2输出口11状态
        DOUT16_2输出口12状态
        DOUT16_2输出口13状态
        DOUT16_2输出口14状态
        DOUT16_2输出口15状态
        DOUT16_2输出口16状态
    End Enum
    ''' <summary>
    ''' LA16_1 port n is n − 1.
    ''' </summary>
    Enum JianKong150
        LA16_1输出口1状态 '0
        LA16_1输出口2状态
        LA16_1输出口3状态
        LA16_1输出口4状态
        LA16_1输出口5状态
        LA16_1输出口6状态
        LA16_1输出口7状态
        LA16_1输出口8状态
        LA16_1输出口9状态
        LA16_1输出口10状态
        LA16_1输出口11状态
        LA16_1输出口12状态
        LA16_1输出口13状态
        LA16_1输出口14状态
        LA16_1输出口15状态
        LA16_1输出口16状态
    End Enum
    ''' <summary>
    ''' LA16_2 port n is n − 1.
    ''' </summary>
    Enum JianKong151
        LA16_2输出口1状态 '0
        LA16_2输出口2状态
        LA16_2输出口3状态
        LA16_2输出口4状态
        LA16_2输出口5状态
        LA16_2输出口6状态
        LA16_2输出口7状态
        LA16_2输出口8状态
        LA16_2输出口9状态
        LA16_2输出口10状态
        LA16_2输出口11状态
        LA16_2输出口12状态
        LA16_2输出口13状态
        LA16_2输出口14状态
        LA16_2输出口15状态
        LA16_2输出口16状态
    End Enum
    ''' <summary>
    ''' Same numbering as JianKong142, but for the 有效 members.
    ''' </summary>
    Enum JianKong152
        输入口1有效 '0
        输入口2有效
        输入口3有效
        输入口4有效
        输入口5有效
        输入口6有效
        输入口7有效
        输入口8有效
        输入口9有效
        输入口10有效
        输入口11有效
        输入口12有效
        输入口13有效
        输入口14有效
        输入口15有效
        输入口16有效
    End Enum
    ''' <summary>
    ''' Same layout as JianKong143: six ports at 0 to 5, then reserved members at 6 to 15.
    ''' </summary>
    Enum JianKong153
        输入口17有效 '0
        输入口18有效
        输入口19有效
        输入口20有效
        输入口21有效
        输入口22有效
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
    End Enum
    ''' <summary>
    ''' DIN16_1 有效 port n is n − 1.
    ''' </summary>
    Enum JianKong154
        DIN16_1输入口1有效 '0
        DIN16_1输入口2有效
        DIN16_1输入口3有效
        DIN16_1输入口4有效
        DIN16_1输入口5有效
        DIN16_1输入口6有效
        DIN16_1输入口7有效
        DIN16_1输入口8有效
        DIN16_1输入口9有效
        DIN16_1输入口10有效
        DIN16_1输入口11有效
        DIN16_1输入口12有效
        DIN16_1输入口13有效
        DIN16_1输入口14有效
        DIN16_1输入口15有效
        DIN16_1输入口16有效
    End Enum
    ''' <summary>
    ''' DIN16_2 有效 port n is n − 1.
    ''' </summary>
    Enum JianKong155
        DIN16_2输入口1有效 '0
        DIN16_2输入口2有效
        DIN16_2输入口3有效
        DIN16_2输入口4有效
        DIN16_2输入口5有效
        DIN16_2输入口6有效
        DIN16_2输入口7有效
        DIN16_2输入口8有效
        DIN16_2输入口9有效
        DIN16_2输入口10有效
        DIN16_2输入口11有效
        DIN16_2输入口12有效
        DIN16_2输入口13有效
        DIN16_2输入口14有效
        DIN16_2输入口15有效
        DIN16_2输入口16有效
    End Enum
    ''' <summary>
    ''' 母联开关0状态 to 母联开关5状态 take 7 to 12, and 电源正常灯 is 13.
    ''' </summary>
    Enum JianKong156
        母排正常 '0
        母排
        发电正常
        发电带载
        最高优先级灯
        远程模式
        自检正常灯
        母联开关0状态
        母联开关1状态
        母联开关2状态
        母联开关3状态
        母联开关4状态
        母联开关5状态
        电源正常灯
        ''' <summary>
        ''' RS485工作正常 is 14 and CAN工作正常 is 15, filling all sixteen values.
        ''' </summary>
        RS485工作正常
        CAN工作正常
    End Enum
    ''' <summary>
    ''' The values 8 and 13 noted on two members match their positions. The three sync members take
    ''' 13 to 15.
    ''' </summary>
    Enum JianKong157
        ''' <summary>
        ''' MSC工作正常 is 0 by position, so the trailing comment stays true only while it remains the
        ''' first member.
        ''' </summary>
        MSC工作正常   '0
        环网状态 '1
        报警灯绿灯状态
        报警灯绿灯平光
        报警灯红灯状态
        报警灯红灯平光
        报警灯黄灯状态
        报警灯黄灯平光
        运行灯绿灯  '8
        运行灯绿灯平光
        运行灯红灯
        应答灯状态
        静音灯
        频率同步    '13
        电压同步
        相位同步
    End Enum
    ''' <summary>
    ''' The series BTB switches take 0 to 5 and the shore switches take 6 to 9. 发动机遥控模式状态 is 10.
    ''' </summary>
    Enum JianKong158
        母联串联开关0状态 '0
        母联串联开关1状态
        母联串联开关2状态
        母联串联开关3状态
        母联串联开关4状态
        母联串联开关5状态
        岸电开关0状态
        岸电开关1状态
        岸电开关2状态
        岸电开关3状态
        发动机遥控模式状态
        ''' <summary>
        ''' PMS模块故障状态 is 11. 保留7 to 保留10 then take 12 to 15, so their names do not equal their
        ''' values.
        ''' </summary>
        PMS模块故障状态
        保留7
        保留8
        保留9
        保留10
    End Enum
    ''' <summary>
    ''' Three flags take 0 to 2, twenty counters 3 to 22, twenty timers 23 to 42 and forty variables
    ''' 43 to 82. 总数 is 83.
    ''' </summary>
    Enum Config_PLC
        Flag1 '0
        Flag2 '1
        Flag3 '2
        Counter1 '3
        Counter2 '4
        Counter3 '5
        Counter4 '6
        Counter5 '7
        Counter6 '8
        Counter7
        Counter8
        Counter9
        Counter10
        Counter11
        Counter12
        Counter13
        Counter14
        Counter15
        Counter16
        Counter17
        Counter18
        Counter19
        Counter20
        ''' <summary>
        ''' Timer1 is 23, so Timer n is 22 + n. The first variable, 变量1, follows at 43.
        ''' </summary>
        Timer1
        Timer2
        Timer3
        Timer4
        Timer5
        Timer6
        Timer7
        Timer8
        Timer9
        Timer10
        Timer11
        Timer12
        Timer13
        Timer14
        Timer15
        Timer16
        Timer17
        Timer18
        Timer19
        Timer20

        变量1
        变量2
        变量3
        变量4
        变量5
        变量6
        变量7
        变量8
        变量9
        变量10
        变量11
        变量12
        变量13
        变量14
        变量15
        变量16
        变量17
        变量18
        变量19
        变量20


        变量21
        变量22
        变量23
        变量24
        变量25
        变量26
        变量27
        变量28
        变量29
        变量30
        变量31
        变量32
        变量33
        变量34
        变量35
        变量36
        变量37
        变量38
        变量39
        变量40
        总数
    End Enum

    ''' <summary>
    ''' Only 总数 is declared, fixed at 80, so it defines a block size without naming any offset.
    ''' </summary>
    Enum Config_UseDefineBit
        总数 = 80
    End Enum

    ''' <summary>
    ''' Only 总数 is declared, fixed at 495.
    ''' </summary>
    Enum Config_UseDefine
        总数 = 495
    End Enum

    ''' <summary>
    ''' The bus voltages take 0 to 5 and the generator voltages take 6 to 11. Each generator entry
    ''' is its bus counterpart plus 6, and 总数 is 53.
    ''' </summary>
    Enum Config_Adjust
        母排Uab
        母排Ubc
        母排Uca
        母排Ua
        母排Ub
        母排Uc

        发电Uab
        发电Ubc
        发电Uca
        发电Ua
        发电Ub
        发电Uc

        ''' <summary>
        ''' The four currents are 12 to 15, and 电源电压 is 16. The bus power factor entries take 17 to
        ''' 22 and the generator entries 23 to 28.
        ''' </summary>
        Ia
        Ib
        Ic
        I_N
        电源电压
        母排LN功率因数1
        母排LN功率因数2
        母排LN功率因数3
        母排LL功率因数1
        母排LL功率因数2
        母排LL功率因数3

        发电LN功率因数1
        发电LN功率因数2
        发电LN功率因数3
        发电LL功率因数1
        发电LL功率因数2
        发电LL功率因数3

        ''' <summary>
        ''' The analog input calibration entries take 29 to 34 in pairs, ordered resistance, then
        ''' voltage, then current.
        ''' </summary>
        AI1电阻
        AI2电阻
        AI1电压
        AI2电压
        AI1电流
        AI2电流

        ''' <summary>
        ''' The AO voltage entries are 35 to 38 and the AO current entries are 39 to 42.
        ''' </summary>
        AO1电压
        AO2电压
        AO3电压
        AO4电压
        AO1电流
        AO2电流
        AO3电流
        AO4电流

        ''' <summary>
        ''' The AO current zero-point entries are 43 to 46 and the current-minimum entries are 47 to
        ''' 50.
        ''' </summary>
        AO1电流0点
        AO2电流0点
        AO3电流0点
        AO4电流0点
        AO1电流最小
        AO2电流最小
        AO3电流最小
        AO4电流最小

        ''' <summary>
        ''' USBHost输出高使能 is 51 here but 36 in Config_Show. The same name has a different offset in
        ''' each enum.
        ''' </summary>
        USBHost输出高使能

        ''' <summary>
        ''' PPU型号写入 is 52, the last member before 总数 = 53.
        ''' </summary>
        PPU型号写入       '2013.11.08

        总数
    End Enum
End Module
