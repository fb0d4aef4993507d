''' <summary>
''' Tables of the PLC editor (condition and output types, operators, calendar and key names, the
''' measured values) in the three languages, the alarm lists an output can raise, and the insertion
''' marker of the ladder. Used by HPM6's editor and by the other parts through HPM6.PLC_Define.
''' </summary>
Public Module PLC_Define

    ''' <summary>The insertion marker of the ladder (Frm_PLC.PicLine).</summary>
    Public MarkLine As PictureBox

    '条件类型：顺序同 Enum_NodeConditionType
    Public Str_ConditionType_C() As String = {"标志", "计数器", "定时器", "仪表", "变量", "时间段", "星期", "日期", "月中周", "月份", "年份", "按键", "参数", "周期定时器", "实时通讯"}
    ''' <summary>
    ''' The traditional Chinese and English tables keep the same length and order as the simplified
    ''' table, so one index picks the same condition type in every language.
    ''' </summary>
    Public Str_ConditionType_TW() As String = {"標誌", "計數器", "定時器", "儀表", "變量", "時間段", "星期", "日期", "月中週", "月份", "年份", "按鍵", "參數", "週期定時器", "實時通訊"}
    Public Str_ConditionType_E() As String = {"Flag", "Counter", "Timer", "Instrument", "Variable", "Time", "Day of Week", "Day of Month", "Week in Month", "Month", "Year", "Button", "Parameter", "Cycle Timer", "CommRT"}

    '极性：顺序同 Enum_NodePolarity
    Public Str_Polarity_C() As String = {"常开", "常闭"}
    ''' <summary>
    ''' Index 0 is normally open and index 1 normally closed in all three languages.
    ''' </summary>
    Public Str_Polarity_TW() As String = {"常開", "常閉"}
    Public Str_Polarity_E() As String = {"Normally Open", "Normally Closed"}

    ''' <summary>Comparison operators, codes 0 to 5 of Comparison_Operator (5 is a range: value1 ~ value2).</summary>
    Public Str_Operator_C() As String = {"<", "<=", "=", ">", ">=", "~"}

    '输出类型：顺序同 Enum_OutType（0~12）
    Public Str_OUTType_C() As String = {"置位标志", "复位标志", "翻转标志", "赋值标志", "加计数", "减计数", "计数器清0", "定时器延时", "触发函数", "报警", "参数设置", "周期定时器", "实时通讯"}
    ''' <summary>
    ''' Each table has 13 entries, one for each output type 0 to 12; PLC_OUT_Node.SetText passes
    ''' OUTType with these three tables to Common_HPM6.GetLanString to get the name.
    ''' </summary>
    Public Str_OUTType_TW() As String = {"置位標誌", "復位標誌", "翻轉標誌", "賦值標誌", "加計數", "減計數", "計數器清0", "定時器延時", "觸發函數", "報警", "參數設置", "週期定時器", "實時通訊"}
    Public Str_OUTType_E() As String = {"Set Flag", "Reset Flag", "Toggle Flag", "Drive Flag", "Increment Counter", "Decrement Counter", "Reset Counter", "Timer Delay", "Trigger Function", "Alarm", "Parameter", "Cycle Timer", "CommRT"}

    '星期（位0为星期日）、日期、月中周、月份：每项一位
    Public Str_Week_C() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    Public Str_Week_TW() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    ''' <summary>
    ''' The English names are short, but index 0 is still Sunday, as in the Chinese tables.
    ''' </summary>
    Public Str_Week_E() As String = {"Sun", "Mon", "Tue", "Wed", "Thu", "Fri", "Sat"}
    ''' <summary>
    ''' Built when the module is initialised, from "1日" to "31日", so index i stands for day i+1.
    ''' </summary>
    Public Str_Day_C() As String = Enumerable.Range(1, 31).Select(Function(i) i & "日").ToArray()
    ''' <summary>
    ''' This assigns the same array, not a copy, so a change to an element shows under both names.
    ''' </summary>
    Public Str_Day_TW() As String = Str_Day_C
    ''' <summary>
    ''' The English day names are just the numbers "1" to "31".
    ''' </summary>
    Public Str_Day_E() As String = Enumerable.Range(1, 31).Select(Function(i) CStr(i)).ToArray()
    Public Str_WeekInMonth_C() As String = {"第1周", "第2周", "第3周", "第4周", "第5周"}
    Public Str_WeekInMonth_TW() As String = {"第1週", "第2週", "第3週", "第4週", "第5週"}
    Public Str_WeekInMonth_E() As String = {"Week 1", "Week 2", "Week 3", "Week 4", "Week 5"}
    ''' <summary>
    ''' From "1月" to "12月", so index i stands for month i+1.
    ''' </summary>
    Public Str_Month_C() As String = Enumerable.Range(1, 12).Select(Function(i) i & "月").ToArray()
    ''' <summary>
    ''' This is the same array instance as Str_Month_C, not a copy.
    ''' </summary>
    Public Str_Month_TW() As String = Str_Month_C
    Public Str_Month_E() As String = {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"}

    '按键：每个按键一位
    Public Str_Button_20_C() As String = Enumerable.Range(1, 20).Select(Function(i) "按键" & i).ToArray()
    ''' <summary>
    ''' Twenty keys, numbered from 1, so index i stands for key i+1.
    ''' </summary>
    Public Str_Button_20_TW() As String = Enumerable.Range(1, 20).Select(Function(i) "按鍵" & i).ToArray()
    Public Str_Button_20_E() As String = Enumerable.Range(1, 20).Select(Function(i) "Key " & i).ToArray()
    ''' <summary>
    ''' The ten-key tables are the first ten entries of the twenty-key tables, copied into separate
    ''' arrays by Take and ToArray.
    ''' </summary>
    Public Str_Button_10_C() As String = Str_Button_20_C.Take(10).ToArray()
    Public Str_Button_10_TW() As String = Str_Button_20_TW.Take(10).ToArray()
    Public Str_Button_10_E() As String = Str_Button_20_E.Take(10).ToArray()

    '实时通讯量（80个）
    Public Str_CommRT() As String = Enumerable.Range(1, 80).Select(Function(i) "CommRT" & i).ToArray()

    '公式：变量类型（顺序同 Variable_Type）与算符（顺序同 Variable_Operator）
    Public Str_VarType_C() As String = {"变量", "常量", "测量量", "配置量", "通信量"}
    Public Str_VarType_TW() As String = {"變量", "常量", "測量量", "配置量", "通信量"}
    Public Str_VarType_E() As String = {"Variable", "Constant", "Measure", "Parameter", "CommRT"}
    ''' <summary>
    ''' This table has a single language; its 13 entries follow the order of Variable_Operator.
    ''' </summary>
    Public Str_Variable_Operator_C() As String = {"ADD", "SUB", "MUL", "/", "%", "ABS", "MAX", "MIN", "AVG", "|", "&", "NOT", "<<"}

    '测量量：顺序同 E_Instrument
    Public Str_Instrument_HGM9420N_C() As String = {"电网A相电压", "电网B相电压", "电网C相电压", "电网AB线电压", "电网BC线电压", "电网CA线电压", "电网频率", "负载A相电压", "负载B相电压", "负载C相电压", "负载AB线电压", "负载BC线电压", "负载CA线电压", "负载频率", "负载A相电流", "负载B相电流", "负载C相电流", "接地电流", "负载A相有功功率", "负载B相有功功率", "负载C相有功功率", "负载总有功功率", "负载A相无功功率", "负载B相无功功率", "负载C相无功功率", "负载总无功功率", "负载A相视在功率", "负载B相视在功率", "负载C相视在功率", "负载总视在功率", "负载A相功率因数", "负载B相功率因数", "负载C相功率因数", "负载平均功率因数", "油压", "电池电压", "总容量百分比", "机组容量百分比", "系统状态", "断路器状态", "水温", "负载有功电能", "负载无功电能", "负载视在电能", "电能表有功电能", "电能表无功电能", "电能表视在电能", "时间", "步长", "保留", "电网A相有功功率", "电网B相有功功率", "电网C相有功功率", "电网总有功功率", "总负载百分比", "机组负载百分比", "电网有功电能", "电网无功电能", "电网视在电能", "未定义", "未定义", "未定义", "未定义", "电网功率条件", "机组功率条件"}
    ''' <summary>
    ''' The "未定义" entries hold their positions, so the two power-condition entries after them keep
    ''' their place in the E_Instrument order; the three languages list the same quantities in the
    ''' same order.
    ''' </summary>
    Public Str_Instrument_HGM9420N_TW() As String = {"電網A相電壓", "電網B相電壓", "電網C相電壓", "電網AB線電壓", "電網BC線電壓", "電網CA線電壓", "電網頻率", "負載A相電壓", "負載B相電壓", "負載C相電壓", "負載AB線電壓", "負載BC線電壓", "負載CA線電壓", "負載頻率", "負載A相電流", "負載B相電流", "負載C相電流", "接地電流", "負載A相有功功率", "負載B相有功功率", "負載C相有功功率", "負載總有功功率", "負載A相無功功率", "負載B相無功功率", "負載C相無功功率", "負載總無功功率", "負載A相視在功率", "負載B相視在功率", "負載C相視在功率", "負載總視在功率", "負載A相功率因數", "負載B相功率因數", "負載C相功率因數", "負載平均功率因數", "油壓", "電池電壓", "總容量百分比", "機組容量百分比", "系統状態", "斷路器状態", "水溫", "負載有功電能", "負載無功電能", "負載視在電能", "電能錶有功電能", "電能錶無功電能", "電能錶視在電能", "時間", "步長", "保留", "電網A相有功功率", "電網B相有功功率", "電網C相有功功率", "電網總有功功率", "總負載百分比", "機組負載百分比", "電網有功電能", "電網無功電能", "電網視在電能", "未定義", "未定義", "未定義", "未定義", "電網功率條件", "機組功率條件"}
    Public Str_Instrument_HGM9420N_E() As String = {"Mains A-phase voltage", "Mains B-phase voltage", "Mains C-phase voltage", "Mains AB line voltage", "Mains BC line voltage", "Mains CA line voltage", "Mains frequency", "Load A-phase voltage", "Load B-phase voltage", "Load C-phase voltage", "Load AB line voltage", "Load BC line voltage", "Load CA line voltage", "Load frequency", "Load A-phase current", "Load B-phase current", "Load C-phase current", "Earth current", "Load A-phase active power", "Load B-phase active power", "Load C-phase active power", "Load total active power", "Load A-phase reactive power", "Load B-phase reactive power", "Load C-phase reactive power", "Load total reactive power", "Load A-phase apparent power", "Load B-phase apparent power", "Load C-phase apparent power", "Load total apparent power", "Load A-phase power factor", "Load B-phase power factor", "Load C-phase power factor", "Load average power factor", "Oil pressure", "Battery voltage", "Total capacity %", "Genset capacity %", "System state", "Breaker state", "Water temperature", "Load active energy", "Load reactive energy", "Load apparent energy", "Meter active energy", "Meter reactive energy", "Meter apparent energy", "Running time", "Step", "Reserved", "Mains A-phase active power", "Mains B-phase active power", "Mains C-phase active power", "Mains total active power", "Total load %", "Genset load %", "Mains active energy", "Mains reactive energy", "Mains apparent energy", "Undefined", "Undefined", "Undefined", "Undefined", "Mains power condition", "Genset power condition"}
    ''' <summary>
    ''' The instrument and bus tables are the same HGM9420N arrays, not copies, so both condition
    ''' sources list the same quantities.
    ''' </summary>
    Public Str_Instrument_C() As String = Str_Instrument_HGM9420N_C
    Public Str_Instrument_TW() As String = Str_Instrument_HGM9420N_TW
    Public Str_Instrument_E() As String = Str_Instrument_HGM9420N_E
    Public Str_InstrumentBus_C() As String = Str_Instrument_HGM9420N_C
    Public Str_InstrumentBus_TW() As String = Str_Instrument_HGM9420N_TW
    Public Str_InstrumentBus_E() As String = Str_Instrument_HGM9420N_E

    ''' <summary>One alarm an output can raise: its code (the label address) and its text.</summary>
    Public Class AlarmItem
        ''' <summary>
        ''' Key is the entry's index in the Def_XY_HGM9420N_Str tables. Value is the text in
        ''' whatever language was current when InitPLCAlarmStr ran.
        ''' </summary>
        Public Key As UShort
        Public Value As String
        Public Sub New(ByVal k As UShort, ByVal v As String)
            Key = k
            Value = v
        End Sub
    End Class

    ''' <summary>
    ''' The alarms of the seven groups of the label table (000-499), in its order: trip and stop,
    ''' trip, safety trip and stop, safety trip, block, warning, indication.
    ''' </summary>
    Public PLCAlarmStr(6) As List(Of AlarmItem)
    ''' <summary>
    ''' Group names in simplified Chinese for every language, because labels are always matched
    ''' against Def_XY_HGM9420N_Str_C; position g here is the index into PLCAlarmStr.
    ''' </summary>
    Private ReadOnly AlarmGroups() As String = {"跳闸停机报警", "跳闸报警", "安全跳闸停机报警", "安全跳闸报警", "闭锁", "警告", "指示"}

    ''' <summary>(Re)builds PLCAlarmStr in the current language from the label table.</summary>
    Public Sub InitPLCAlarmStr()
        ' texts only supplies the displayed text in the current language; group membership comes
        ' from the simplified table, so every language gives the same grouping.
        Dim texts() As Object
        Select Case NorleNix.Common.Language
            Case NorleNix.Common._Language.简体中文
                texts = Def_XY_HGM9420N_Str_C
            Case NorleNix.Common._Language.繁体中文
                texts = Def_XY_HGM9420N_Str_TW
            ' Any language other than the two Chinese ones uses the English labels.
            Case Else
                texts = Def_XY_HGM9420N_Str_E
        End Select
        ' New lists replace the old ones instead of being cleared, so calling again after a
        ' language change rebuilds without duplicates. Code still holding the old lists keeps
        ' their old contents.
        For g As Integer = 0 To 6
            PLCAlarmStr(g) = New List(Of AlarmItem)
        Next
        ' Loops over the length of the simplified table; the TW and E tables are read at the same
        ' address, so they must be at least as long.
        For addr As Integer = 0 To Def_XY_HGM9420N_Str_C.Length - 1
            '"002 跳闸停机报警1"：去掉地址和序号，得到组名
            Dim name As String = CStr(Def_XY_HGM9420N_Str_C(addr)).Substring(4).TrimEnd("0"c, "1"c, "2"c, "3"c, "4"c, "5"c, "6"c, "7"c, "8"c, "9"c)
            ' A name that is not in AlarmGroups gives -1, so labels that are not alarms are
            ' skipped.
            Dim g As Integer = Array.IndexOf(AlarmGroups, name)
            ' Each address is added once, into at most one group, so an alarm code appears at most
            ' once across all lists.
            If g >= 0 Then PLCAlarmStr(g).Add(New AlarmItem(CUShort(addr), CStr(texts(addr))))
        Next
    End Sub

    ''' <summary>The text of alarm code Key, or "" when no group holds it.</summary>
    Public Function GetAlarmValue(ByVal Key As UShort) As String
        ' Builds the lists on first use in the current language. Only group 0 is checked because
        ' InitPLCAlarmStr creates all seven together. A later language change is not picked up
        ' here; InitPLCAlarmStr must be called again.
        If PLCAlarmStr(0) Is Nothing Then InitPLCAlarmStr()
        ' A linear search through the groups in order; it returns on the first matching Key.
        For Each lst In PLCAlarmStr
            For Each it In lst
                If it.Key = Key Then Return it.Value
            Next
        Next
        ' Codes that belong to no group, or lie outside the label table, give an empty string.
        Return ""
    End Function
End Module
