' Names the integer positions the protocol module uses to pick values out of controller data: a
' list of extension-board parameters, a log count, the field order of the module information
' block, and a long run of JianKong enums. Each JianKong enum numbers its members implicitly from
' 0, names exactly sixteen of them and ends with 总数 = 16. So each enum describes one group of
' sixteen entries, and 总数 can serve as its count. The groups cover shutdown or trip alarms,
' warnings and indications, and input, output and mains status. Some flag sets run across two
' consecutive enums, so a caller has to look in both.
Partial Module Mod_ComProtocol

#Region "枚举标示   外部调用统一用枚举"
#Region "显示参数表"
    ''' <summary>
    ''' Members take values from 0 in order, so 总数 comes out as 9, the number of entries before it.
    ''' Inserting a member anywhere moves every later value and the count.
    ''' </summary>
    Public Enum Monitor_E01
        扩展板标示ID
        扩展板软件版本号
        扩展板硬件版本号
        扩展板信息
        ''' <summary>
        ''' DIN输入口状态 is 4, and the analog inputs numbered 3 to 6 follow at 5 to 8, so each analog
        ''' value is its input number plus 2; for example, 模拟量输入5 = 7.
        ''' </summary>
        DIN输入口状态
        模拟量输入3
        模拟量输入4
        模拟量输入5
        模拟量输入6
        总数
    End Enum

#End Region
#Region "LOG"

    ''' <summary>
    ''' Log holds only an explicit count of 398 and no named entries, so this value does not follow
    ''' from any member list and must be kept in step by hand.
    ''' </summary>
    Public Enum Log
        总数 = 398
    End Enum

#End Region

#Region "扩展板标示"
#Region "Function4的顺序定义"
    ''' <summary>
    ''' Gives the field order of the module information block that is read with function 4. Ten 模块名称
    ''' slots sit at 0–9 and five 版本号 slots at 10–14, followed by 模块型号 at 15, 兼容版本1 and 2 at 16 and
    ''' 17, 定制标示 at 18 and 通讯下位机 at 19, giving 总数 = 20. The member order is the layout itself, so
    ''' reordering members changes which slot each name reads.
    ''' </summary>
    Public Enum ModuleInfo_Fun04
        模块名称1
        模块名称2
        模块名称3
        模块名称4
        模块名称5
        模块名称6
        模块名称7
        模块名称8
        模块名称9
        模块名称10
        版本号1
        版本号2
        版本号3
        版本号4
        版本号5
        模块型号
        兼容版本1
        兼容版本2
        定制标示
        通讯下位机
        总数
    End Enum

#End Region

#End Region

#Region "监控信息   外部调用统一用枚举"
#Region "告警无需停机，仅跳闸"
    ''' <summary>
    ''' Fixed shutdown alarms take 0–7. Sensors 1 and 2 follow in blocks of four (开路, 高, 低,
    ''' reserved) starting at 8 and 12. The reserved names carry their own digits, so 保留9 is 11 and
    ''' 保留10 is 15.
    ''' </summary>
    Public Enum JianKong3
        ECU通信失败报警停机
        MSCID错误报警停机
        电压总线错误报警停机
        发电相序错误报警停机
        电压总线相序错误停机
        电流不平衡报警停机
        接地故障报警停机
        失磁故障报警停机
        传感器1开路报警停机
        传感器1高报警停机
        传感器1低报警停机
        保留9
        传感器2开路报警停机
        传感器2高报警停机
        传感器2低报警停机
        保留10
        总数
    End Enum
    ''' <summary>
    ''' Uses the same four-entry blocks for sensors 3 to 6: the 开路 entry for sensor n is 4*(n-3), 高
    ''' and 低 follow it, and a 保留 slot closes the block. For example, 传感器5低 = 4*2+2 = 10.
    ''' </summary>
    Public Enum JianKong4
        传感器3开路报警停机
        传感器3高报警停机
        传感器3低报警停机
        保留1
        传感器4开路报警停机
        传感器4高报警停机
        传感器4低报警停机
        保留2
        传感器5开路报警停机
        传感器5高报警停机
        传感器5低报警停机
        保留3
        传感器6开路报警停机
        传感器6高报警停机
        传感器6低报警停机
        保留4
        总数
    End Enum
    ''' <summary>
    ''' Holds the first part of input module 1's flags. 通信失败 is 0 and 排气温度高 is 1, then each sensor
    ''' from 15 takes three entries (开路, 高, 低), so sensor s starts at 2+3*(s-15). Only 开路 (14) and 高
    ''' (15) of sensor 19 fit here; its 低 entry opens JianKong6.
    ''' </summary>
    Public Enum JianKong5
        输入模块1通信失败
        输入模块1排气温度高
        输入模块1传感器15开路
        输入模块1传感器15高
        输入模块1传感器15低
        输入模块1传感器16开路
        输入模块1传感器16高
        输入模块1传感器16低
        输入模块1传感器17开路
        输入模块1传感器17高
        输入模块1传感器17低
        输入模块1传感器18开路
        输入模块1传感器18高
        输入模块1传感器18低
        输入模块1传感器19开路
        输入模块1传感器19高
        总数
    End Enum
    ''' <summary>
    ''' Continues JianKong5. 传感器19低 is 0, and sensor s from 20 to 24 starts at 1+3*(s-20); for
    ''' example, 传感器22高 = 7+1 = 8.
    ''' </summary>
    Public Enum JianKong6
        输入模块1传感器19低
        输入模块1传感器20开路
        输入模块1传感器20高
        输入模块1传感器20低
        输入模块1传感器21开路
        输入模块1传感器21高
        输入模块1传感器21低
        输入模块1传感器22开路
        输入模块1传感器22高
        输入模块1传感器22低
        输入模块1传感器23开路
        输入模块1传感器23高
        输入模块1传感器23低
        输入模块1传感器24开路
        输入模块1传感器24高
        输入模块1传感器24低
        总数
    End Enum
    ''' <summary>
    ''' Numbered the same way as JianKong5, for input module 2; sensor 19's 低 entry again moves on
    ''' to the next enum.
    ''' </summary>
    Public Enum JianKong7
        输入模块2通信失败
        输入模块2排气温度高
        输入模块2传感器15开路
        输入模块2传感器15高
        输入模块2传感器15低
        输入模块2传感器16开路
        输入模块2传感器16高
        输入模块2传感器16低
        输入模块2传感器17开路
        输入模块2传感器17高
        输入模块2传感器17低
        输入模块2传感器18开路
        输入模块2传感器18高
        输入模块2传感器18低
        输入模块2传感器19开路
        输入模块2传感器19高
        总数
    End Enum
    ''' <summary>
    ''' Numbered the same way as JianKong6, for input module 2, with 传感器19低 at 0.
    ''' </summary>
    Public Enum JianKong8
        输入模块2传感器19低
        输入模块2传感器20开路
        输入模块2传感器20高
        输入模块2传感器20低
        输入模块2传感器21开路
        输入模块2传感器21高
        输入模块2传感器21低
        输入模块2传感器22开路
        输入模块2传感器22高
        输入模块2传感器22低
        输入模块2传感器23开路
        输入模块2传感器23高
        输入模块2传感器23低
        输入模块2传感器24开路
        输入模块2传感器24高
        输入模块2传感器24低
        总数
    End Enum
    ''' <summary>
    ''' The shutdown entry for 输入口n is n-1 for ports 1–12, and PLC功能1–4 take 12–15.
    ''' </summary>
    Public Enum JianKong9
        输入口1停机
        输入口2停机
        输入口3停机
        输入口4停机
        输入口5停机
        输入口6停机
        输入口7停机
        输入口8停机
        输入口9停机
        输入口10停机
        输入口11停机
        输入口12停机
        PLC功能1
        PLC功能2
        PLC功能3
        PLC功能4
        总数
    End Enum
    ''' <summary>
    ''' 维护2 and 维护3 take 0 and 1, and the two 扩展开关 communication failures take 2 and 3, so 扩展开关输入n
    ''' is n+3 for n = 1–12. Inputs 13–16 continue at the start of Jiankong12.
    ''' </summary>
    Public Enum Jiankong11
        维护2时间到
        维护3时间到
        扩展开关输入通信失败
        扩展开关输出通信失败
        扩展开关输入1
        扩展开关输入2
        扩展开关输入3
        扩展开关输入4
        扩展开关输入5
        扩展开关输入6
        扩展开关输入7
        扩展开关输入8
        扩展开关输入9
        扩展开关输入10
        扩展开关输入11
        扩展开关输入12
        总数
    End Enum
    ''' <summary>
    ''' 扩展开关输入13–16 sit at 0–3 and complete the sequence begun in Jiankong11. Single entries follow,
    ''' with four 保留 members closing the group at 12–15.
    ''' </summary>
    Public Enum Jiankong12
        扩展开关输入13
        扩展开关输入14
        扩展开关输入15
        扩展开关输入16
        输入模块1缸体温差大
        输入模块1缸温高
        输入模块2缸体温差大
        输入模块2缸温高
        水位低报警停机
        爆震报警停机
        燃气泄漏报警停机
        AIN8通讯失败
        保留10
        保留11
        保留12
        保留13
        总数
    End Enum
    ''' <summary>
    ''' Four fixed trips take 0–3, 输入口n takes n+3 for ports 1–10, and the two 扩展开关 communication
    ''' failures take 14 and 15.
    ''' </summary>
    Public Enum Jiankong13
        过流跳闸停机
        维护时间到跳闸停机
        逆功率跳闸停机
        过功率跳闸停机
        输入口1跳闸停机
        输入口2跳闸停机
        输入口3跳闸停机
        输入口4跳闸停机
        输入口5跳闸停机
        输入口6跳闸停机
        输入口7跳闸停机
        输入口8跳闸停机
        输入口9跳闸停机
        输入口10跳闸停机
        扩展开关输入通信失败
        扩展开关输出通信失败
        总数
    End Enum
    ''' <summary>
    ''' 扩展开关输入11–16 sit at 0–5, then single trip entries run from 市电过频 at 6 to 电流不平衡 at 15.
    ''' </summary>
    Public Enum Jiankong16
        扩展开关输入11
        扩展开关输入12
        扩展开关输入13
        扩展开关输入14
        扩展开关输入15
        扩展开关输入16
        市电过频跳闸停机
        市电欠频跳闸停机
        市电过压跳闸停机
        市电欠压跳闸停机
        市电频率变化跳闸停机
        市电矢量漂移跳闸停机
        同步失败跳闸停机
        失磁故障跳闸停机
        接地故障跳闸停机
        电流不平衡跳闸停机
        总数
    End Enum
    ''' <summary>
    ''' PLC功能17–20 take 0–3 and the two maintenance entries take 4 and 5, so 扩展开关输入n is n+5 for n =
    ''' 1–10. Inputs 11–16 carry on at 0–5 of JianKong20.
    ''' </summary>
    Public Enum Jiankong19
        PLC功能17
        PLC功能18
        PLC功能19
        PLC功能20
        维护2时间到
        维护3时间到
        扩展开关输入1
        扩展开关输入2
        扩展开关输入3
        扩展开关输入4
        扩展开关输入5
        扩展开关输入6
        扩展开关输入7
        扩展开关输入8
        扩展开关输入9
        扩展开关输入10
        总数
    End Enum

#End Region

#Region "告警状态(包括无需停机，只有告警显示)"
    ''' <summary>
    ''' 扩展开关输入11–16 at 0–5 complete the sequence begun in Jiankong19, and single entries fill 6–15,
    ''' ending with 同步失败 at 15.
    ''' </summary>
    Public Enum JianKong20
        扩展开关输入11
        扩展开关输入12
        扩展开关输入13
        扩展开关输入14
        扩展开关输入15
        扩展开关输入16
        母排2相序错误
        市电输出功率限制
        发电容量不足
        市电开关失败
        发电开关失败
        MSC模块少跳闸不停机
        失磁故障跳闸不停机
        接地故障跳闸不停机
        电流不平衡跳闸不停机
        同步失败跳闸不停机
        总数
    End Enum
    ''' <summary>
    ''' Sixteen single warning entries with no blocks; for example, 发电过流 is 7 and ECU警告 closes the
    ''' group at 15.
    ''' </summary>
    Public Enum JianKong21
        发电超速警告
        发电欠速警告
        速度信号丢失警告
        发电过频警告
        发电欠频警告
        发电过压警告
        发电欠压警告
        发电过流
        停机失败警告
        充电失败警告
        电池过压警告
        电池欠压警告
        维护时间到警告
        逆功率警告
        过功率警告
        ECU警告
        总数
    End Enum
    ''' <summary>
    ''' Eight fixed warnings take 0–7, then sensors 1 and 2 follow in four-entry blocks at 8 and 12,
    ''' numbered like the tail of JianKong3.
    ''' </summary>
    Public Enum JianKong22
        发电缺相警告
        发电逆相序警告
        同步失败警告
        电流不平衡警告
        接地故障警告
        失磁故障警告
        市电开关失败警告
        开关转换失败警告
        传感器1开路警告
        传感器1高警告
        传感器1低警告
        保留7
        传感器2开路警告
        传感器2高警告
        传感器2低警告
        保留8
        总数
    End Enum
    ''' <summary>
    ''' Uses the same numbering as JianKong4, with warning entries instead of shutdown entries.
    ''' </summary>
    Public Enum JianKong23
        传感器3开路警告
        传感器3高警告
        传感器3低警告
        保留1
        传感器4开路警告
        传感器4高警告
        传感器4低警告
        保留2
        传感器5开路警告
        传感器5高警告
        传感器5低警告
        保留3
        传感器6开路警告
        传感器6高警告
        传感器6低警告
        保留4
        总数
    End Enum
    ''' <summary>
    ''' JianKong24 to JianKong27 repeat the numbering of JianKong5 to JianKong8 for warnings,
    ''' including the split of sensor 19 across two enums.
    ''' </summary>
    Public Enum JianKong24
        输入模块1通信失败
        输入模块1排气温度高
        输入模块1传感器15开路
        输入模块1传感器15高
        输入模块1传感器15低
        输入模块1传感器16开路
        输入模块1传感器16高
        输入模块1传感器16低
        输入模块1传感器17开路
        输入模块1传感器17高
        输入模块1传感器17低
        输入模块1传感器18开路
        输入模块1传感器18高
        输入模块1传感器18低
        输入模块1传感器19开路
        输入模块1传感器19高
        总数
    End Enum
    Public Enum JianKong25
        输入模块1传感器19低
        输入模块1传感器20开路
        输入模块1传感器20高
        输入模块1传感器20低
        输入模块1传感器21开路
        输入模块1传感器21高
        输入模块1传感器21低
        输入模块1传感器22开路
        输入模块1传感器22高
        输入模块1传感器22低
        输入模块1传感器23开路
        输入模块1传感器23高
        输入模块1传感器23低
        输入模块1传感器24开路
        输入模块1传感器24高
        输入模块1传感器24低
        总数
    End Enum
    ''' <summary>
    ''' Repeats the JianKong7 layout for input module 2, and JianKong27 holds the remaining entries.
    ''' </summary>
    Public Enum JianKong26
        输入模块2通信失败
        输入模块2排气温度高
        输入模块2传感器15开路
        输入模块2传感器15高
        输入模块2传感器15低
        输入模块2传感器16开路
        输入模块2传感器16高
        输入模块2传感器16低
        输入模块2传感器17开路
        输入模块2传感器17高
        输入模块2传感器17低
        输入模块2传感器18开路
        输入模块2传感器18高
        输入模块2传感器18低
        输入模块2传感器19开路
        输入模块2传感器19高
        总数
    End Enum
    Public Enum JianKong27
        输入模块2传感器19低
        输入模块2传感器20开路
        输入模块2传感器20高
        输入模块2传感器20低
        输入模块2传感器21开路
        输入模块2传感器21高
        输入模块2传感器21低
        输入模块2传感器22开路
        输入模块2传感器22高
        输入模块2传感器22低
        输入模块2传感器23开路
        输入模块2传感器23高
        输入模块2传感器23低
        输入模块2传感器24开路
        输入模块2传感器24高
        输入模块2传感器24低
        总数
    End Enum
    ''' <summary>
    ''' GSM takes 0 and the communication failures take 1 and 2, so 扩展开关输入n is n+2 for n = 1–13.
    ''' Inputs 14–16 open JianKong29.
    ''' </summary>
    Public Enum JianKong28
        GSM通信失败警告
        扩展开关输入通信失败
        扩展开关输出通信失败
        扩展开关输入1
        扩展开关输入2
        扩展开关输入3
        扩展开关输入4
        扩展开关输入5
        扩展开关输入6
        扩展开关输入7
        扩展开关输入8
        扩展开关输入9
        扩展开关输入10
        扩展开关输入11
        扩展开关输入12
        扩展开关输入13
        总数
    End Enum
    ''' <summary>
    ''' 扩展开关输入14–16 take 0–2 and mains warnings take 3–8. Single entries follow, with 维护1–3 at 12–14
    ''' and AIN8通讯失败 at 15.
    ''' </summary>
    Public Enum JianKong29
        扩展开关输入14
        扩展开关输入15
        扩展开关输入16
        市电过频警告
        市电欠频警告
        市电过压警告
        市电欠压警告
        市电频率变化警告
        市电矢量漂移警告
        频率误差大警告
        MSC模块少警告
        保留1
        维护1时间到
        维护2时间到
        维护3时间到
        AIN8通讯失败
        总数
    End Enum
    ''' <summary>
    ''' Numbered like JianKong9: 输入口n警告 is n-1 and PLC功能1–4 take 12–15.
    ''' </summary>
    Public Enum JianKong30
        输入口1警告
        输入口2警告
        输入口3警告
        输入口4警告
        输入口5警告
        输入口6警告
        输入口7警告
        输入口8警告
        输入口9警告
        输入口10警告
        输入口11警告
        输入口12警告
        PLC功能1
        PLC功能2
        PLC功能3
        PLC功能4
        总数
    End Enum
    ''' <summary>
    ''' PLC功能n is n-5 for n = 5–20, so these sixteen functions fill the group with no other entries.
    ''' </summary>
    Public Enum JianKong31
        PLC功能5
        PLC功能6
        PLC功能7
        PLC功能8
        PLC功能9
        PLC功能10
        PLC功能11
        PLC功能12
        PLC功能13
        PLC功能14
        PLC功能15
        PLC功能16
        PLC功能17
        PLC功能18
        PLC功能19
        PLC功能20
        总数
    End Enum
    ''' <summary>
    ''' The three maintenance entries and GSM take 0–3, so PLC功能n is n+3 here; for example, PLC功能12
    ''' = 15. The same PLC name therefore has a different value in each enum that lists it.
    ''' </summary>
    Public Enum JianKong32
        维护1时间到
        维护2时间到
        维护3时间到
        GSM通信失败指示
        PLC功能1
        PLC功能2
        PLC功能3
        PLC功能4
        PLC功能5
        PLC功能6
        PLC功能7
        PLC功能8
        PLC功能9
        PLC功能10
        PLC功能11
        PLC功能12
        总数
    End Enum
    ''' <summary>
    ''' PLC功能13–18 take 0–5, continuing from JianKong32, and mode and indication entries run on to
    ''' 过功率指示 at 15.
    ''' </summary>
    Public Enum JianKong33
        PLC功能13
        PLC功能14
        PLC功能15
        PLC功能16
        PLC功能17
        PLC功能18
        自动模式输入
        自动模式失效
        GSM禁止开机
        功率管理模式
        选择性配置1
        选择性配置2
        选择性配置3
        过流指示
        逆功率指示
        过功率指示
        总数
    End Enum

    ''' <summary>
    ''' 输入口n指示 is n-1 for ports 1–10, the communication failures take 10 and 11, 保留1 is 12, and
    ''' three fault entries take 13–15.
    ''' </summary>
    Public Enum JianKong34
        输入口1指示
        输入口2指示
        输入口3指示
        输入口4指示
        输入口5指示
        输入口6指示
        输入口7指示
        输入口8指示
        输入口9指示
        输入口10指示
        扩展开关输入通信失败
        扩展开关输出通信失败
        保留1
        失磁故障
        接地故障
        电流不平衡
        总数
    End Enum
    ''' <summary>
    ''' Two expansion input modules have four ports each, and the entry for module m, port k is
    ''' 4*(m-1)+(k-1), which covers 0–7. 扩展开关输入n is n-1 for n = 9–16.
    ''' </summary>
    Public Enum JianKong35
        扩展输入模块1输入口1指示
        扩展输入模块1输入口2指示
        扩展输入模块1输入口3指示
        扩展输入模块1输入口4指示
        扩展输入模块2输入口1指示
        扩展输入模块2输入口2指示
        扩展输入模块2输入口3指示
        扩展输入模块2输入口4指示
        扩展开关输入9
        扩展开关输入10
        扩展开关输入11
        扩展开关输入12
        扩展开关输入13
        扩展开关输入14
        扩展开关输入15
        扩展开关输入16
        总数
    End Enum
#End Region

#Region "状态显示"
    ''' <summary>
    ''' 紧急输入口状态 takes 0, so 输入口n状态 equals n for ports 1–12, and 13–15 are reserved.
    ''' </summary>
    Public Enum JianKong36
        紧急输入口状态
        输入口1状态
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
        保留1
        保留2
        保留3
        总数
    End Enum
    ''' <summary>
    ''' Four modules with four ports each: module m, port k is 4*(m-1)+(k-1); for example, 模块3 输入口2
    ''' = 9.
    ''' </summary>
    Public Enum JianKong37
        扩展输入模块1输入口1状态
        扩展输入模块1输入口2状态
        扩展输入模块1输入口3状态
        扩展输入模块1输入口4状态
        扩展输入模块2输入口1状态
        扩展输入模块2输入口2状态
        扩展输入模块2输入口3状态
        扩展输入模块2输入口4状态
        扩展输入模块3输入口1状态
        扩展输入模块3输入口2状态
        扩展输入模块3输入口3状态
        扩展输入模块3输入口4状态
        扩展输入模块4输入口1状态
        扩展输入模块4输入口2状态
        扩展输入模块4输入口3状态
        扩展输入模块4输入口4状态
        总数
    End Enum
    ''' <summary>
    ''' The two fixed relays take 0 and 1, so 可编程输出口n状态 is n+1 for outputs 1–10.
    ''' </summary>
    Public Enum JianKong38
        燃油继电器输出状态
        起动继电器输出状态
        可编程输出口1状态
        可编程输出口2状态
        可编程输出口3状态
        可编程输出口4状态
        可编程输出口5状态
        可编程输出口6状态
        可编程输出口7状态
        可编程输出口8状态
        可编程输出口9状态
        可编程输出口10状态
        保留1
        保留2
        保留3
        保留4
        总数
    End Enum
    ''' <summary>
    ''' JianKong39 to JianKong43 each hold two expansion output modules of eight ports. Module m is
    ''' in JianKong(38+ceil(m/2)), and port k has the value 8*((m-1) mod 2)+(k-1). For example,
    ''' module 6, port 3 is in JianKong41 at 8+2 = 10.
    ''' </summary>
    Public Enum JianKong39
        扩展输出模块1输出口1状态
        扩展输出模块1输出口2状态
        扩展输出模块1输出口3状态
        扩展输出模块1输出口4状态
        扩展输出模块1输出口5状态
        扩展输出模块1输出口6状态
        扩展输出模块1输出口7状态
        扩展输出模块1输出口8状态
        扩展输出模块2输出口1状态
        扩展输出模块2输出口2状态
        扩展输出模块2输出口3状态
        扩展输出模块2输出口4状态
        扩展输出模块2输出口5状态
        扩展输出模块2输出口6状态
        扩展输出模块2输出口7状态
        扩展输出模块2输出口8状态
        总数
    End Enum
    Public Enum JianKong40
        扩展输出模块3输出口1状态
        扩展输出模块3输出口2状态
        扩展输出模块3输出口3状态
        扩展输出模块3输出口4状态
        扩展输出模块3输出口5状态
        扩展输出模块3输出口6状态
        扩展输出模块3输出口7状态
        扩展输出模块3输出口8状态
        扩展输出模块4输出口1状态
        扩展输出模块4输出口2状态
        扩展输出模块4输出口3状态
        扩展输出模块4输出口4状态
        扩展输出模块4输出口5状态
        扩展输出模块4输出口6状态
        扩展输出模块4输出口7状态
        扩展输出模块4输出口8状态
        总数
    End Enum
    Public Enum JianKong41
        扩展输出模块5输出口1状态
        扩展输出模块5输出口2状态
        扩展输出模块5输出口3状态
        扩展输出模块5输出口4状态
        扩展输出模块5输出口5状态
        扩展输出模块5输出口6状态
        扩展输出模块5输出口7状态
        扩展输出模块5输出口8状态
        扩展输出模块6输出口1状态
        扩展输出模块6输出口2状态
        扩展输出模块6输出口3状态
        扩展输出模块6输出口4状态
        扩展输出模块6输出口5状态
        扩展输出模块6输出口6状态
        扩展输出模块6输出口7状态
        扩展输出模块6输出口8状态
        总数
    End Enum
    Public Enum JianKong42
        扩展输出模块7输出口1状态
        扩展输出模块7输出口2状态
        扩展输出模块7输出口3状态
        扩展输出模块7输出口4状态
        扩展输出模块7输出口5状态
        扩展输出模块7输出口6状态
        扩展输出模块7输出口7状态
        扩展输出模块7输出口8状态
        扩展输出模块8输出口1状态
        扩展输出模块8输出口2状态
        扩展输出模块8输出口3状态
        扩展输出模块8输出口4状态
        扩展输出模块8输出口5状态
        扩展输出模块8输出口6状态
        扩展输出模块8输出口7状态
        扩展输出模块8输出口8状态
        总数
    End Enum
    Public Enum JianKong43
        扩展输出模块9输出口1状态
        扩展输出模块9输出口2状态
        扩展输出模块9输出口3状态
        扩展输出模块9输出口4状态
        扩展输出模块9输出口5状态
        扩展输出模块9输出口6状态
        扩展输出模块9输出口7状态
        扩展输出模块9输出口8状态
        扩展输出模块10输出口1状态
        扩展输出模块10输出口2状态
        扩展输出模块10输出口3状态
        扩展输出模块10输出口4状态
        扩展输出模块10输出口5状态
        扩展输出模块10输出口6状态
        扩展输出模块10输出口7状态
        扩展输出模块10输出口8状态
        总数
    End Enum

    ''' <summary>
    ''' Mains and generator states take 0–3, programmable LEDs 1–4 take 4–7, and the upper eight
    ''' entries are reserved.
    ''' </summary>
    Public Enum JianKong44
        市电正常
        市电合闸
        发电正常
        发电合闸
        可编程LED1状态
        可编程LED2状态
        可编程LED3状态
        可编程LED4状态
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        总数
    End Enum
    ''' <summary>
    ''' Seven mains conditions take 0–6, and 保留1–9 fill 7–15.
    ''' </summary>
    Public Enum JianKong45
        市电异常
        市电过压
        市电欠压
        市电过频
        市电欠频
        市电缺相
        市电逆相序
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        总数
    End Enum
    ''' <summary>
    ''' 输入口n有效 is n-1, whereas in JianKong36 the emergency entry shifts the same port numbers up by
    ''' one.
    ''' </summary>
    Public Enum JianKong46
        输入口1有效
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
        保留1
        保留2
        保留3
        保留4
        总数
    End Enum
    ''' <summary>
    ''' Uses the same module and port formula as JianKong37, 4*(m-1)+(k-1).
    ''' </summary>
    Public Enum JianKong47
        扩展输入模块1输入口1有效
        扩展输入模块1输入口2有效
        扩展输入模块1输入口3有效
        扩展输入模块1输入口4有效
        扩展输入模块2输入口1有效
        扩展输入模块2输入口2有效
        扩展输入模块2输入口3有效
        扩展输入模块2输入口4有效
        扩展输入模块3输入口1有效
        扩展输入模块3输入口2有效
        扩展输入模块3输入口3有效
        扩展输入模块3输入口4有效
        扩展输入模块4输入口1有效
        扩展输入模块4输入口2有效
        扩展输入模块4输入口3有效
        扩展输入模块4输入口4有效
        总数
    End Enum
    ''' <summary>
    ''' All sixteen entries are reserved, but 总数 is still 16, giving the same shape as the other
    ''' groups.
    ''' </summary>
    Public Enum JianKong48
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
        保留11
        保留12
        保留13
        保留14
        保留15
        保留16
        总数
    End Enum
    ''' <summary>
    ''' Each AIN8 sensor n from 1 to 4 has a block of four starting at 4*(n-1): 开路, 高, 低 and a
    ''' reserved slot. The reserved slots are named 保留, 保留1, 保留2 and 保留3 in turn. For example,
    ''' AIN8传感器3高 = 9.
    ''' </summary>
    Public Enum JianKong49
        AIN8传感器1开路警告
        AIN8传感器1高警告
        AIN8传感器1低警告
        保留
        AIN8传感器2开路警告
        AIN8传感器2高警告
        AIN8传感器2低警告
        保留1
        AIN8传感器3开路警告
        AIN8传感器3高警告
        AIN8传感器3低警告
        保留2
        AIN8传感器4开路警告
        AIN8传感器4高警告
        AIN8传感器4低警告
        保留3
        总数
    End Enum
    ''' <summary>
    ''' Sensors 5–8 use the same block layout starting at 4*(n-5); for example, AIN8传感器8低 = 14.
    ''' </summary>
    Public Enum JianKong50
        AIN8传感器5开路警告
        AIN8传感器5高警告
        AIN8传感器5低警告
        保留
        AIN8传感器6开路警告
        AIN8传感器6高警告
        AIN8传感器6低警告
        保留1
        AIN8传感器7开路警告
        AIN8传感器7高警告
        AIN8传感器7低警告
        保留2
        AIN8传感器8开路警告
        AIN8传感器8高警告
        AIN8传感器8低警告
        保留3
        总数
    End Enum
    ''' <summary>
    ''' Each sensor takes two entries, with 高停机 at 2*(n-1) and 低停机 just after it; for example,
    ''' AIN8传感器6低停机 = 11.
    ''' </summary>
    Public Enum JianKong51
        AIN8传感器1高停机
        AIN8传感器1低停机
        AIN8传感器2高停机
        AIN8传感器2低停机
        AIN8传感器3高停机
        AIN8传感器3低停机
        AIN8传感器4高停机
        AIN8传感器4低停机
        AIN8传感器5高停机
        AIN8传感器5低停机
        AIN8传感器6高停机
        AIN8传感器6低停机
        AIN8传感器7高停机
        AIN8传感器7低停机
        AIN8传感器8高停机
        AIN8传感器8低停机
        总数
    End Enum
    ''' <summary>
    ''' AIN8传感器n开路停机 is n-1, and the upper eight entries are reserved.
    ''' </summary>
    Public Enum JianKong52
        AIN8传感器1开路停机
        AIN8传感器2开路停机
        AIN8传感器3开路停机
        AIN8传感器4开路停机
        AIN8传感器5开路停机
        AIN8传感器6开路停机
        AIN8传感器7开路停机
        AIN8传感器8开路停机
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        总数
    End Enum
#End Region

#End Region

#Region "历史记录"
#End Region

#Region "时序信息"
#End Region

#Region "选项配置"   '不一定用的到用不到定义块就好
#End Region

#End Region

#Region "HGM配置块"
    ''' <summary>
    ''' Start register of the live monitoring block; ReadWriteData stores it at InData slot 0
    ''' like block 1000.
    ''' </summary>
    Public Const JianKongAddr As UInt16 = 200

    ''' <summary>
    ''' Start slots (in IndataConfig, as CalcPYAdr places them) of byte strings packed two per
    ''' word, read through Common.ByteData/ByteDataG.
    ''' </summary>
    Public Enum HGM7200_Config_GSM As UInt16
        短信号码 = 0
    End Enum

    ''' <summary>
    ''' Start slots of the sensor name strings, read through Common.ByteDataN.
    ''' </summary>
    Public Enum HGM7200_Config_Sensor As UInt16
        传感器名称 = 0
    End Enum
#End Region

End Module
