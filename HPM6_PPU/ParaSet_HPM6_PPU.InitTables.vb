Partial Module ParaSet_HPM6_PPU
    ''' <summary>
    ''' Fills the option tables of the pages (called by the HPM6_PPU constructor). Entry n of a
    ''' table is the text of stored code n of the field it shows: the action modes of _Action, the
    ''' alarms of AlarmEnum (output sources below 500), the status bits of JianKong0 to JianKong3
    ''' (output sources from 500, input functions from 2, then the key functions of Fun_05), the
    ''' messages of info_Text.
    ''' </summary>
    Public Sub InitTables()
        ' Entry n is the text for action code n, so the six entries cover codes 0 to 5 and a code
        ' of 6 or more has no text. Each call to this method builds new arrays, so code that kept
        ' a reference to an earlier array still holds the old one.
        ActionAlarm_C = New String() _
        {"无", "警告", "闭锁", "跳闸", "跳闸停机", "报警停机"}
        ' Traditional-script copy of the list above, in the same six positions. Code 3, for
        ' example, reads 跳閘 here and 跳闸 in the simplified table.
        ActionAlarm_TW = New String() _
        {"無", "警告", "閉鎖", "跳閘", "跳閘停機", "報警停機"}
        ' English texts for the same six codes. Codes 0 to 2 (None, Warning, Block) reappear in
        ' the same order as the whole of ReLoadFailed_E further down.
        ActionAlarm_E = New String() _
        {"None", "Warning", "Block", "Trip", "Trip and Stop", "Shutdown"}
        ' Range codes past the named ones show their number: the low power-factor protections
        ' start with code 16 (words 89 and 94 of Config_1350, 4097).
        ActionAlarmRange_C = (New String() _
        {"从不", "一直", "从起动开始", "从安全运行开始", "从发电正常开始", "从合闸开始", "从并网开始"}).Concat(Enumerable.Range(7, 10).Select(Function(i) "范围" & i)).ToArray()
        ' Built the same way as the simplified range list: seven named stages, then numbered
        ' texts, for 17 entries in all. The & concatenation adds no space, so code 9 reads 範圍9
        ' here and 范围9 in the simplified table.
        ActionAlarmRange_TW = (New String() _
        {"從不", "一直", "從起動開始", "從安全運行開始", "從發電正常開始", "從合閘開始", "從併網開始"}).Concat(Enumerable.Range(7, 10).Select(Function(i) "範圍" & i)).ToArray()
        ' Enumerable.Range(7, 10) yields 7 through 16, so the array holds 17 entries. English
        ' inserts a space, so code 0 is Never, code 6 is From Paralleled, code 12 is Range 12,
        ' code 16 is Range 16, and code 17 has no entry.
        ActionAlarmRange_E = (New String() _
        {"Never", "Always", "From Crank", "From Safety On", "From Gen Normal", "From Breaker Closed", "From Paralleled"}).Concat(Enumerable.Range(7, 10).Select(Function(i) "Range " & i)).ToArray()
        ' Four wiring codes, 0 to 3, run from three-phase four-wire down to single-phase two-wire.
        MainsType_C = New String() _
        {"三相四线", "三相三线", "两相三线", "单相两线"}
        ' Traditional-script version. It differs from the simplified table only in characters such
        ' as 線 and 兩.
        MainsType_TW = New String() _
        {"三相四線", "三相三線", "兩相三線", "單相兩線"}
        ' English uses short phase/wire codes: a stored 1 shows 3P3W and a stored 3 shows 1P2W.
        MainsType_E = New String() _
        {"3P4W", "3P3W", "2P3W", "1P2W"}
        ' Two polarity codes for a digital input: 0 activates when the contact closes, 1 when it
        ' opens.
        InputAv_C = New String() _
        {"闭合有效", "断开有效"}
        ' The same two polarity codes in traditional script, in the same order.
        InputAv_TW = New String() _
        {"閉合有效", "斷開有效"}
        ' English polarity texts, with index 0 Close to Activate and index 1 Open to Activate. No
        ' third code has a text.
        InputAv_E = New String() _
        {"Close to Activate", "Open to Activate"}
        ' Two contact types for an output: 0 is normally open and 1 is normally closed.
        OutputType_C = New String() _
        {"常开输出", "常闭输出"}
        ' Traditional-script contact types, in the same order as the simplified ones.
        OutputType_TW = New String() _
        {"常開輸出", "常閉輸出"}
        ' English contact types. A stored value of 1 shows Normally Closed.
        OutputType_E = New String() _
        {"Normally Open", "Normally Closed"}
        ' A plain off/on pair: code 0 disables and code 1 enables.
        Av_C = New String() _
        {"不使能", "使能"}
        ' The traditional-script pair uses exactly the same characters as the simplified one, so
        ' the two arrays hold equal texts.
        Av_TW = New String() _
        {"不使能", "使能"}
        ' English Disable/Enable pair. Whitelist_E below holds identical texts in the same order.
        Av_E = New String() _
        {"Disable", "Enable"}
        ' Four curve sources for the temperature input: 0 is the preset curve, 1 a custom
        ' resistance curve, and 2 and 3 custom current and voltage inputs.
        Temperature_C = New String() _
        {"预置曲线", "自定义电阻曲线", "自定义4-20mA", "自定义0-5/10V"}
        ' Traditional-script curve sources. The signal ranges in entries 2 and 3 stay in Latin
        ' script, as in the simplified table.
        Temperature_TW = New String() _
        {"預置曲線", "自定義電阻曲線", "自定義4-20mA", "自定義0-5/10V"}
        ' English curve sources. Entry 3 covers both 0-5 V and 0-10 V under one code, whereas
        ' AISencorType_E splits these into codes 2 and 3.
        Temperature_E = New String() _
        {"Preset Curve", "Custom Resistance Curve", "Custom 4-20mA", "Custom 0-5/10V"}
        ' Five uses for an analog input, from 0 (unused) through 4 (user defined). Codes 1 to 3
        ' are the active power, reactive power and power factor setpoints.
        AISencor_C = New String() _
        {"未使用", "有功功率设定", "无功功率设定", "功率因数设定", "用户自定义"}
        ' Traditional-script uses, in the same five positions.
        AISencor_TW = New String() _
        {"未使用", "有功功率設定", "無功功率設定", "功率因數設定", "用戶自定義"}
        ' English uses. A stored 2 shows Reactive Power Setpoint.
        AISencor_E = New String() _
        {"Not Used", "Active Power Setpoint", "Reactive Power Setpoint", "Power Factor Setpoint", "User Defined"}
        ' Four signal kinds: 0 is resistive, then three electrical ranges. Only entry 0 carries
        ' Chinese text.
        AISencorType_C = New String() _
        {"电阻型", "4-20mA", "0-5V", "0-10V"}
        ' Traditional-script kinds. They match the simplified entries except 電阻型 at position 0.
        AISencorType_TW = New String() _
        {"電阻型", "4-20mA", "0-5V", "0-10V"}
        ' English signal kinds: code 1 is 4-20mA and code 3 is 0-10V.
        AISencorType_E = New String() _
        {"Resistive", "4-20mA", "0-5V", "0-10V"}
        ' Four roles for an analog output: 0 unused, 1 speed control, 2 voltage control, 3
        ' transmitter.
        Analog_C = New String() _
        {"未使用", "调速输出", "调压输出", "变送器输出"}
        ' Traditional-script roles, in the same order.
        Analog_TW = New String() _
        {"未使用", "調速輸出", "調壓輸出", "變送器輸出"}
        ' English roles. A stored 3 shows Transmitter, and a code of 4 or more has no text.
        Analog_E = New String() _
        {"Not Used", "Speed Control", "Voltage Control", "Transmitter"}
        ' Four output ranges. The texts hold only numbers and units, so they are the same in all
        ' three language tables.
        AnalogOut_C = New String() _
        {"-10V~+10V", "0~10V", "4~20mA", "0~20mA"}
        ' Identical to AnalogOut_C and AnalogOut_E, entry for entry. An edit to one range text has
        ' to be copied to the other two for the languages to stay alike.
        AnalogOut_TW = New String() _
        {"-10V~+10V", "0~10V", "4~20mA", "0~20mA"}
        ' English range texts. Code 0 is the only range that spans negative and positive values;
        ' codes 1 to 3 start at zero or above.
        AnalogOut_E = New String() _
        {"-10V~+10V", "0~10V", "4~20mA", "0~20mA"}
        ' Six measured quantities, from 0 (active power) through 5 (generator current).
        AnalogOutB_C = New String() _
        {"有功功率", "无功功率", "功率因数", "发电频率", "发电电压", "发电电流"}
        ' Traditional-script quantities, in the same six positions.
        AnalogOutB_TW = New String() _
        {"有功功率", "無功功率", "功率因數", "發電頻率", "發電電壓", "發電電流"}
        ' English quantities: code 3 is Gen Frequency and code 4 is Gen Voltage.
        AnalogOutB_E = New String() _
        {"Active Power", "Reactive Power", "Power Factor", "Gen Frequency", "Gen Voltage", "Gen Current"}
        ' Three feedback kinds: 0 none, 1 from a digital input, 2 after a delay.
        ReLoad_C = New String() _
        {"无反馈", "开关量输入反馈", "延时反馈"}
        ' Traditional-script feedback kinds, in the same three positions.
        ReLoad_TW = New String() _
        {"無反饋", "開關量輸入反饋", "延時反饋"}
        ' English feedback kinds. A stored 2 shows Delay Feedback.
        ReLoad_E = New String() _
        {"No Feedback", "Digital Input Feedback", "Delay Feedback"}
        ' Twenty-one entries. Entry 0 means no input, and entry n for n from 1 to 20 names input
        ' n, so the stored code equals the input number.
        ReLoadSig_C = New String() _
        {"未使用", "输入口1", "输入口2", "输入口3", "输入口4", "输入口5", "输入口6", "输入口7", "输入口8", "输入口9", "输入口10", "输入口11", "输入口12", _
         "输入口13", "输入口14", "输入口15", "输入口16", "输入口17", "输入口18", "输入口19", "输入口20"}
        ' Traditional-script input list, built the same way; entry 12, for example, is 輸入口12.
        ReLoadSig_TW = New String() _
        {"未使用", "輸入口1", "輸入口2", "輸入口3", "輸入口4", "輸入口5", "輸入口6", "輸入口7", "輸入口8", "輸入口9", "輸入口10", "輸入口11", "輸入口12", _
         "輸入口13", "輸入口14", "輸入口15", "輸入口16", "輸入口17", "輸入口18", "輸入口19", "輸入口20"}
        ' English input list: code 0 is Not Used, code 20 is Input 20, and 21 has no entry.
        ' MoniInput_E below counts from zero instead, so the same stored number names a different
        ' input there.
        ReLoadSig_E = New String() _
        {"Not Used", "Input 1", "Input 2", "Input 3", "Input 4", "Input 5", "Input 6", "Input 7", "Input 8", "Input 9", _
         "Input 10", "Input 11", "Input 12", "Input 13", "Input 14", "Input 15", "Input 16", "Input 17", "Input 18", _
         "Input 19", "Input 20"}
        ' Three responses: 0 no action, 1 warning, 2 block.
        ReLoadFailed_C = New String() _
        {"无动作", "警告", "闭锁"}
        ' Traditional-script responses. Entries 1 and 2 match entries 1 and 2 of ActionAlarm_TW,
        ' while entry 0 uses the longer 無動作.
        ReLoadFailed_TW = New String() _
        {"無動作", "警告", "閉鎖"}
        ' English responses, a copy of the first three ActionAlarm_E texts. No trip or stop codes
        ' appear in this table.
        ReLoadFailed_E = New String() _
        {"None", "Warning", "Block"}
        ' Two network modes: 0 not used, 1 Modbus TCP.
        EHTERNET_C = New String() _
        {"不使用", "Modbus TCP"}
        ' Traditional-script network modes. The protocol name is left in Latin script.
        EHTERNET_TW = New String() _
        {"不使用", "Modbus TCP"}
        ' English network modes. Any value above 1 has no text.
        EHTERNET_E = New String() _
        {"Not Used", "Modbus TCP"}
        ' Off/on pair with the same texts as Av_C, in the same order.
        Whitelist_C = New String() _
        {"不使能", "使能"}
        ' Traditional-script pair, with the same texts as Av_TW.
        Whitelist_TW = New String() _
        {"不使能", "使能"}
        ' English pair: 0 is Disable and 1 is Enable.
        Whitelist_E = New String() _
        {"Disable", "Enable"}
        ' Two codes: 0 not used, and 1 the local control module.
        Side_C = New String() _
        {"不使用", "机旁控制模块"}
        ' Traditional-script texts, in the same two positions.
        Side_TW = New String() _
        {"不使用", "機旁控制模塊"}
        ' English texts. A stored 1 shows Local Control Module.
        Side_E = New String() _
        {"Not Used", "Local Control Module"}
        ' Three lamp colours as codes 0 to 2, in the order red, green, yellow.
        Light_C = New String() _
        {"红色", "绿色", "黄色"}
        ' Traditional-script colours, in the same order.
        Light_TW = New String() _
        {"紅色", "綠色", "黃色"}
        ' English colours. A stored 1 shows Green.
        Light_E = New String() _
        {"Red", "Green", "Yellow"}
        ' Two display modes: 0 steady, 1 flashing.
        Flash_C = New String() _
        {"常亮", "闪烁"}
        ' Traditional-script display modes, in the same order.
        Flash_TW = New String() _
        {"常亮", "閃爍"}
        ' English display modes, Steady then Flashing.
        Flash_E = New String() _
        {"Steady", "Flashing"}
        ' Four system modes with stop first: 0 stop, 1 manual, 2 semi-automatic, 3 automatic.
        SysMode_C = New String() _
        {"停机模式", "手动模式", "半自动模式", "自动模式"}
        ' Traditional-script modes, in the same four positions.
        SysMode_TW = New String() _
        {"停機模式", "手動模式", "半自動模式", "自動模式"}
        ' English modes. SystemState_E below has no stop entry, so the same number shows a
        ' different mode there: 1 is Manual Mode here but Semi-auto there.
        SysMode_E = New String() _
        {"Stop Mode", "Manual Mode", "Semi-auto Mode", "Auto Mode"}
        ' Breaker state: 0 open, 1 closed.
        GB1State_C = New String() _
        {"分闸", "合闸"}
        ' Traditional-script breaker states, in the same order.
        GB1State_TW = New String() _
        {"分閘", "合閘"}
        ' English breaker states. A stored 1 shows Closed.
        GB1State_E = New String() _
        {"Open", "Closed"}
        ' Three modes starting at manual: 0 manual, 1 semi-automatic, 2 automatic. Unlike
        ' SysMode_C, this table has no stop entry, so each code here is one lower than the same
        ' mode there.
        SystemState_C = New String() _
        {"手动模式", "半自动模式", "自动模式"}
        ' Traditional-script modes, in the same three positions.
        SystemState_TW = New String() _
        {"手動模式", "半自動模式", "自動模式"}
        ' English modes in short form: Manual, Semi-auto, Auto, with no Mode suffix as in
        ' SysMode_E.
        SystemState_E = New String() _
        {"Manual", "Semi-auto", "Auto"}
        ' Two analog inputs counted from zero: entry 0 names input 1 and entry 1 names input 2.
        MoniInput_C = New String() _
        {"模拟输入口1", "模拟输入口2"}
        ' Traditional-script input names, in the same order.
        MoniInput_TW = New String() _
        {"模擬輸入口1", "模擬輸入口2"}
        ' English input names. Here a stored 1 shows Analog Input 2, whereas in ReLoadSig_E a
        ' stored 1 shows Input 1.
        MoniInput_E = New String() _
        {"Analog Input 1", "Analog Input 2"}
        ' Thirty-seven entries, 0 to 36. The number inside a 保留 text does not give its position:
        ' 保留6 sits at 12, 保留2 at 20 and 保留18 at 36.
        Input_C = New String() _
        {"不使用", "用户自定义", "开机禁止输入", "越控模式", "轻载模式", "固定功率模式", "安全模式", "主发无效输入", "岸电供电输入", "输入口调速控制", "输入口调压控制", _
         "等待机组就绪", "保留6", "保留7", "面板按键禁止", "系统在自动模式", "系统在半自动模式", "系统在手动模式", "开机", "停机", "保留2", "自动", "半自动", "发电合闸", _
         "发电分闸", "上翻", "下翻", "保留9", "保留10", "确定/翻页", "1键优先级", "应答", "报警复位", "轻载有效", "保留16", "报警静音", "保留18"}
        ' Traditional-script input functions, kept position for position with the simplified
        ' table; entry 29, for example, is 確定/翻頁.
        Input_TW = New String() _
        {"不使用", "用戶自定義", "開機禁止輸入", "越控模式", "輕載模式", "固定功率模式", "安全模式", "主發無效輸入", "岸電供電輸入", "輸入口調速控制", "輸入口調壓控制", _
         "等待機組就緒", "保留6", "保留7", "面板按鍵禁止", "系統在自動模式", "系統在半自動模式", "系統在手動模式", "開機", "停機", "保留2", "自動", "半自動", "發電合閘", _
         "發電分閘", "上翻", "下翻", "保留9", "保留10", "確定/翻頁", "1鍵優先級", "應答", "報警復位", "輕載有效", "保留16", "報警靜音", "保留18"}
        ' English input functions. Entries 2 to 17, Start Inhibit through System in Manual,
        ' reappear in Output_E at 16 to 31, so the same text sits 14 places later there; for
        ' example, Panel Lock is 14 here and 28 there.
        Input_E = New String() _
        {"Not Used", "User Defined", "Start Inhibit", "Override Mode", "Light Load Mode", "Fixed Power Mode", _
         "Safety Mode", "Main Gen Invalid", "Shore Supply", "Speed Control by Input", "Voltage Control by Input", _
         "Wait for Set Ready", "Reserved 6", "Reserved 7", "Panel Lock", "System in Auto", "System in Semi-auto", _
         "System in Manual", "Start", "Stop", "Reserved 2", "Auto Mode", "Semi-auto Mode", "Gen Breaker Close", _
         "Gen Breaker Open", "Page Up", "Page Down", "Reserved 9", "Reserved 10", "Confirm/Page", "One-key Priority", _
         "Acknowledge", "Alarm Reset", "Light Load", "Reserved 16", "Alarm Mute", "Reserved 18"}
        ' Sixty-four entries, 0 to 63. The first sixteen form two groups of eight, and entry k + 8
        ' is the latched form of entry k; for example, 公共报警 is at 0 and 公共自锁报警 is at 8.
        Output_C = New String() _
        {"公共报警", "公共跳闸停机报警", "公共跳闸报警", "公共安全跳闸停机", "公共安全跳闸", "公共闭锁报警", "公共警告报警", "公共指示报警", "公共自锁报警", "公共跳闸停机自锁报警", _
         "公共跳闸自锁报警", "公共安全跳闸停机自锁报警", "公共安全跳闸自锁报警", "公共闭锁自锁报警", "公共警告自锁报警", "公共指示自锁报警", "开机禁止输入", "越控模式", "轻载模式", _
         "固定功率模式", "安全模式", "主发无效输入", "岸电供电输入", "输入口调速控制", "输入口调压控制", "等待机组就绪", "保留6", "保留7", "面板按键禁止", "系统在自动模式", _
         "系统在半自动模式", "系统在手动模式", "监控字2位0", "监控字2位1", "监控字2位2", "监控字2位3", "监控字2位4", "监控字2位5", "监控字2位6", "监控字2位7", _
         "监控字2位8", "监控字2位9", "监控字2位10", "监控字2位11", "监控字2位12", "监控字2位13", "监控字2位14", "监控字2位15", "监控字3位0", "监控字3位1", _
         "监控字3位2", "监控字3位3", "监控字3位4", "监控字3位5", "监控字3位6", "监控字3位7", "监控字3位8", "监控字3位9", "监控字3位10", "监控字3位11", _
         "监控字3位12", "监控字3位13", "监控字3位14", "监控字3位15"}
        ' Traditional-script output sources, in the same 64 positions. The 監控字 entries follow the
        ' same word and bit layout as the simplified table.
        Output_TW = New String() _
        {"公共報警", "公共跳閘停機報警", "公共跳閘報警", "公共安全跳閘停機", "公共安全跳閘", "公共閉鎖報警", "公共警告報警", "公共指示報警", "公共自鎖報警", "公共跳閘停機自鎖報警", _
         "公共跳閘自鎖報警", "公共安全跳閘停機自鎖報警", "公共安全跳閘自鎖報警", "公共閉鎖自鎖報警", "公共警告自鎖報警", "公共指示自鎖報警", "開機禁止輸入", "越控模式", "輕載模式", _
         "固定功率模式", "安全模式", "主發無效輸入", "岸電供電輸入", "輸入口調速控制", "輸入口調壓控制", "等待機組就緒", "保留6", "保留7", "面板按鍵禁止", "系統在自動模式", _
         "系統在半自動模式", "系統在手動模式", "監控字2位0", "監控字2位1", "監控字2位2", "監控字2位3", "監控字2位4", "監控字2位5", "監控字2位6", "監控字2位7", _
         "監控字2位8", "監控字2位9", "監控字2位10", "監控字2位11", "監控字2位12", "監控字2位13", "監控字2位14", "監控字2位15", "監控字3位0", "監控字3位1", _
         "監控字3位2", "監控字3位3", "監控字3位4", "監控字3位5", "監控字3位6", "監控字3位7", "監控字3位8", "監控字3位9", "監控字3位10", "監控字3位11", _
         "監控字3位12", "監控字3位13", "監控字3位14", "監控字3位15"}
        ' English output sources. Status word 2 bit b sits at 32 + b and status word 3 bit b at 48
        ' + b; for example, word 3 bit 5 is entry 53 and word 2 bit 15 is entry 47.
        Output_E = New String() _
        {"Common Alarm", "Common Trip and Stop", "Common Trip", "Common Safety Trip and Stop", "Common Safety Trip", _
         "Common Block", "Common Warning", "Common Indication", "Common Latched Alarm", "Common Latched Trip and Stop", _
         "Common Latched Trip", "Common Latched Safety Trip and Stop", "Common Latched Safety Trip", _
         "Common Latched Block", "Common Latched Warning", "Common Latched Indication", "Start Inhibit", _
         "Override Mode", "Light Load Mode", "Fixed Power Mode", "Safety Mode", "Main Gen Invalid", "Shore Supply", _
         "Speed Control by Input", "Voltage Control by Input", "Wait for Set Ready", "Reserved 6", "Reserved 7", _
         "Panel Lock", "System in Auto", "System in Semi-auto", "System in Manual", "Status word 2 bit 0", _
         "Status word 2 bit 1", "Status word 2 bit 2", "Status word 2 bit 3", "Status word 2 bit 4", _
         "Status word 2 bit 5", "Status word 2 bit 6", "Status word 2 bit 7", "Status word 2 bit 8", _
         "Status word 2 bit 9", "Status word 2 bit 10", "Status word 2 bit 11", "Status word 2 bit 12", _
         "Status word 2 bit 13", "Status word 2 bit 14", "Status word 2 bit 15", "Status word 3 bit 0", _
         "Status word 3 bit 1", "Status word 3 bit 2", "Status word 3 bit 3", "Status word 3 bit 4", _
         "Status word 3 bit 5", "Status word 3 bit 6", "Status word 3 bit 7", "Status word 3 bit 8", _
         "Status word 3 bit 9", "Status word 3 bit 10", "Status word 3 bit 11", "Status word 3 bit 12", _
         "Status word 3 bit 13", "Status word 3 bit 14", "Status word 3 bit 15"}
        ' 320 entries, 0 to 319, starting with emergency stop at 0. The simplified, traditional
        ' and English lists keep the same order, and AlarmStr_C below repeats this list entry for
        ' entry.
        OutputAlarm_C = New String() _
        {"紧急停机报警", "超速报警", "欠速报警", "速度信号丢失", "发电过频", "发电欠频", "发电过压", "发电欠压", "起动失败报警", "发电过流", "电流不平衡", "接地故障", _
         "逆功率报警", "过功率报警", "失磁故障", "ECU通信失败", "ECU报警", "温度高输入报警", "油压低输入报警", "MSC_ID错误", "电压总线错误", "发电相序错误", _
         "电压总线相序错误", "温度传感器开路", "发动机温度高", "发动机温度低", "温度传感器错误", "油压传感器开路", "油压高", "油压低", "油压传感器错误", "燃油位传感器开路", "燃油位高", _
         "燃油位低", "燃油位传感器错误", "可编程传感器1开路", "可编程传感器1高", "可编程传感器1低", "可编程传感器1错误", "可编程传感器2开路", "可编程传感器2高", "可编程传感器2低", _
         "可编程传感器2错误", "停机失败", "充电失败", "电池过压", "电池欠压", "同步失败", "GOV达到限制值", "AVR达到限制值", "发电容量不足", "电压不同步", "频率不同步", _
         "相位不同步", "市电开关报警", "发电开关报警", "市电合闸失败", "发电合闸失败", "市电分闸失败", "发电分闸失败", "市电过频", "市电欠频", "市电过压", "市电欠压", "市电频率变化", _
         "市电矢量漂移", "频率误差大警告", "MSC模块少", "维护1时间到", "维护2时间到", "维护3时间到", "水位低报警", "爆震报警", "燃气泄漏报警", "发电逆相序", "发电缺相", _
         "MSC1通信失败", "MSC2通信失败", "保留1", "开关转换失败", "开关量输入口1", "开关量输入口2", "开关量输入口3", "开关量输入口4", "开关量输入口5", "开关量输入口6", _
         "开关量输入口7", "开关量输入口8", "开关量输入口9", "开关量输入口10", "开关量输入口11", "开关量输入口12", "PLC功能1", "PLC功能2", "PLC功能3", "PLC功能4", _
         "PLC功能5", "PLC功能6", "PLC功能7", "PLC功能8", "PLC功能9", "PLC功能10", "PLC功能11", "PLC功能12", "PLC功能13", "PLC功能14", _
         "PLC功能15", "PLC功能16", "PLC功能17", "PLC功能18", "PLC功能19", "PLC功能20", "DIN16通信失败", "DIN16输入1", "DIN16输入2", _
         "DIN16输入3", "DIN16输入4", "DIN16输入5", "DIN16输入6", "DIN16输入7", "DIN16输入8", "DIN16输入9", "DIN16输入10", "DIN16输入11", _
         "DIN16输入12", "DIN16输入13", "DIN16输入14", "DIN16输入15", "DIN16输入16", "DOUT16通信失败", "AIN24_1通信失败", "AIN24_1缸温高", _
         "AIN24_1排温高", "AIN24_1缸温差大", "AIN24_1传感器15开路", "AIN24_1传感器15高", "AIN24_1传感器15低", "AIN24_1传感器16开路", _
         "AIN24_1传感器16高", "AIN24_1传感器16低", "AIN24_1传感器17开路", "AIN24_1传感器17高", "AIN24_1传感器17低", "AIN24_1传感器18开路", _
         "AIN24_1传感器18高", "AIN24_1传感器18低", "AIN24_1传感器19开路", "AIN24_1传感器19高", "AIN24_1传感器19低", "AIN24_1传感器20开路", _
         "AIN24_1传感器20高", "AIN24_1传感器20低", "AIN24_1传感器21开路", "AIN24_1传感器21高", "AIN24_1传感器21低", "AIN24_1传感器22开路", _
         "AIN24_1传感器22高", "AIN24_1传感器22低", "AIN24_1传感器23开路", "AIN24_1传感器23高", "AIN24_1传感器23低", "AIN24_1传感器24开路", _
         "AIN24_1传感器24高", "AIN24_1传感器24低", "AIN24_2通信失败", "AIN24_2缸温高", "AIN24_2排温高", "AIN24_2缸温差大", "AIN24_2传感器15开路", _
         "AIN24_2传感器15高", "AIN24_2传感器15低", "AIN24_2传感器16开路", "AIN24_2传感器16高", "AIN24_2传感器16低", "AIN24_2传感器17开路", _
         "AIN24_2传感器17高", "AIN24_2传感器17低", "AIN24_2传感器18开路", "AIN24_2传感器18高", "AIN24_2传感器18低", "AIN24_2传感器19开路", _
         "AIN24_2传感器19高", "AIN24_2传感器19低", "AIN24_2传感器20开路", "AIN24_2传感器20高", "AIN24_2传感器20低", "AIN24_2传感器21开路", _
         "AIN24_2传感器21高", "AIN24_2传感器21低", "AIN24_2传感器22开路", "AIN24_2传感器22高", "AIN24_2传感器22低", "AIN24_2传感器23开路", _
         "AIN24_2传感器23高", "AIN24_2传感器23低", "AIN24_2传感器24开路", "AIN24_2传感器24高", "AIN24_2传感器24低", "功率因数低", "波形失真度高", _
         "发电电压不平衡", "AIN8通信失败", "AIN8传感器1开路", "AIN8传感器1高", "AIN8传感器1低", "AIN8传感器2开路", "AIN8传感器2高", "AIN8传感器2低", _
         "AIN8传感器3开路", "AIN8传感器3高", "AIN8传感器3低", "AIN8传感器4开路", "AIN8传感器4高", "AIN8传感器4低", "AIN8传感器5开路", "AIN8传感器5高", _
         "AIN8传感器5低", "AIN8传感器6开路", "AIN8传感器6高", "AIN8传感器6低", "AIN8传感器7开路", "AIN8传感器7高", "AIN8传感器7低", "AIN8传感器8开路", _
         "AIN8传感器8高", "AIN8传感器8低", "可编程传感器3开路", "可编程传感器3高", "可编程传感器3低", "可编程传感器3错误", "燃料堵塞报警", "增压温度高报警", "燃油温度高报警", _
         "保留32", "循环开机通信失败", "保留33", "保留34", "SGE02_4G通信失败", "保留36", "保留37", "AIN16M02_1通信失败", "AIN16M02_1传感器1开路", _
         "AIN16M02_1传感器1高", "AIN16M02_1传感器1低", "AIN16M02_1传感器2开路", "AIN16M02_1传感器2高", "AIN16M02_1传感器2低", _
         "AIN16M02_1传感器3开路", "AIN16M02_1传感器3高", "AIN16M02_1传感器3低", "AIN16M02_1传感器4开路", "AIN16M02_1传感器4高", _
         "AIN16M02_1传感器4低", "AIN16M02_1传感器5开路", "AIN16M02_1传感器5高", "AIN16M02_1传感器5低", "AIN16M02_1传感器6开路", _
         "AIN16M02_1传感器6高", "AIN16M02_1传感器6低", "AIN16M02_1传感器7开路", "AIN16M02_1传感器7高", "AIN16M02_1传感器7低", _
         "AIN16M02_1传感器8开路", "AIN16M02_1传感器8高", "AIN16M02_1传感器8低", "AIN16M02_1传感器9开路", "AIN16M02_1传感器9高", _
         "AIN16M02_1传感器9低", "AIN16M02_1传感器10开路", "AIN16M02_1传感器10高", "AIN16M02_1传感器10低", "AIN16M02_1传感器K1开路", _
         "AIN16M02_1传感器K1高", "AIN16M02_1传感器K1低", "AIN16M02_1传感器K2开路", "AIN16M02_1传感器K2高", "AIN16M02_1传感器K2低", _
         "AIN16M02_2通信失败", "AIN16M02_2传感器1开路", "AIN16M02_2传感器1高", "AIN16M02_2传感器1低", "AIN16M02_2传感器2开路", _
         "AIN16M02_2传感器2高", "AIN16M02_2传感器2低", "AIN16M02_2传感器3开路", "AIN16M02_2传感器3高", "AIN16M02_2传感器3低", _
         "AIN16M02_2传感器4开路", "AIN16M02_2传感器4高", "AIN16M02_2传感器4低", "AIN16M02_2传感器5开路", "AIN16M02_2传感器5高", _
         "AIN16M02_2传感器5低", "AIN16M02_2传感器6开路", "AIN16M02_2传感器6高", "AIN16M02_2传感器6低", "AIN16M02_2传感器7开路", _
         "AIN16M02_2传感器7高", "AIN16M02_2传感器7低", "AIN16M02_2传感器8开路", "AIN16M02_2传感器8高", "AIN16M02_2传感器8低", _
         "AIN16M02_2传感器9开路", "AIN16M02_2传感器9高", "AIN16M02_2传感器9低", "AIN16M02_2传感器10开路", "AIN16M02_2传感器10高", _
         "AIN16M02_2传感器10低", "AIN16M02_2传感器K1开路", "AIN16M02_2传感器K1高", "AIN16M02_2传感器K1低", "AIN16M02_2传感器K2开路", _
         "AIN16M02_2传感器K2高", "AIN16M02_2传感器K2低", "BAC150CAN通信失败", "保留40", "保留41", "保留42", "保留43", "保留44"}
        ' Traditional-script alarms. Numbered groups sit at fixed offsets: 開關量輸入口n is entry 79 + n
        ' and PLC功能n is entry 91 + n, so input 1 is entry 80 and function 20 is entry 111.
        OutputAlarm_TW = New String() _
        {"緊急停機報警", "超速報警", "欠速報警", "速度信號丟失", "發電過頻", "發電欠頻", "發電過壓", "發電欠壓", "起動失敗報警", "發電過流", "電流不平衡", "接地故障", _
         "逆功率報警", "過功率報警", "失磁故障", "ECU通信失敗", "ECU報警", "溫度高輸入報警", "油壓低輸入報警", "MSC_ID錯誤", "電壓總線錯誤", "發電相序錯誤", _
         "電壓總線相序錯誤", "溫度傳感器開路", "發動機溫度高", "發動機溫度低", "溫度傳感器錯誤", "油壓傳感器開路", "油壓高", "油壓低", "油壓傳感器錯誤", "燃油位傳感器開路", "燃油位高", _
         "燃油位低", "燃油位傳感器錯誤", "可編程傳感器1開路", "可編程傳感器1高", "可編程傳感器1低", "可編程傳感器1錯誤", "可編程傳感器2開路", "可編程傳感器2高", "可編程傳感器2低", _
         "可編程傳感器2錯誤", "停機失敗", "充電失敗", "電池過壓", "電池欠壓", "同步失敗", "GOV達到限制值", "AVR達到限制值", "發電容量不足", "電壓不同步", "頻率不同步", _
         "相位不同步", "市電開關報警", "發電開關報警", "市電合閘失敗", "發電合閘失敗", "市電分閘失敗", "發電分閘失敗", "市電過頻", "市電欠頻", "市電過壓", "市電欠壓", "市電頻率變化", _
         "市電矢量漂移", "頻率誤差大警告", "MSC模塊少", "維護1時間到", "維護2時間到", "維護3時間到", "水位低報警", "爆震報警", "燃氣泄漏報警", "發電逆相序", "發電缺相", _
         "MSC1通信失敗", "MSC2通信失敗", "保留1", "開關轉換失敗", "開關量輸入口1", "開關量輸入口2", "開關量輸入口3", "開關量輸入口4", "開關量輸入口5", "開關量輸入口6", _
         "開關量輸入口7", "開關量輸入口8", "開關量輸入口9", "開關量輸入口10", "開關量輸入口11", "開關量輸入口12", "PLC功能1", "PLC功能2", "PLC功能3", "PLC功能4", _
         "PLC功能5", "PLC功能6", "PLC功能7", "PLC功能8", "PLC功能9", "PLC功能10", "PLC功能11", "PLC功能12", "PLC功能13", "PLC功能14", _
         "PLC功能15", "PLC功能16", "PLC功能17", "PLC功能18", "PLC功能19", "PLC功能20", "DIN16通信失敗", "DIN16輸入1", "DIN16輸入2", _
         "DIN16輸入3", "DIN16輸入4", "DIN16輸入5", "DIN16輸入6", "DIN16輸入7", "DIN16輸入8", "DIN16輸入9", "DIN16輸入10", "DIN16輸入11", _
         "DIN16輸入12", "DIN16輸入13", "DIN16輸入14", "DIN16輸入15", "DIN16輸入16", "DOUT16通信失敗", "AIN24_1通信失敗", "AIN24_1缸溫高", _
         "AIN24_1排溫高", "AIN24_1缸溫差大", "AIN24_1傳感器15開路", "AIN24_1傳感器15高", "AIN24_1傳感器15低", "AIN24_1傳感器16開路", _
         "AIN24_1傳感器16高", "AIN24_1傳感器16低", "AIN24_1傳感器17開路", "AIN24_1傳感器17高", "AIN24_1傳感器17低", "AIN24_1傳感器18開路", _
         "AIN24_1傳感器18高", "AIN24_1傳感器18低", "AIN24_1傳感器19開路", "AIN24_1傳感器19高", "AIN24_1傳感器19低", "AIN24_1傳感器20開路", _
         "AIN24_1傳感器20高", "AIN24_1傳感器20低", "AIN24_1傳感器21開路", "AIN24_1傳感器21高", "AIN24_1傳感器21低", "AIN24_1傳感器22開路", _
         "AIN24_1傳感器22高", "AIN24_1傳感器22低", "AIN24_1傳感器23開路", "AIN24_1傳感器23高", "AIN24_1傳感器23低", "AIN24_1傳感器24開路", _
         "AIN24_1傳感器24高", "AIN24_1傳感器24低", "AIN24_2通信失敗", "AIN24_2缸溫高", "AIN24_2排溫高", "AIN24_2缸溫差大", "AIN24_2傳感器15開路", _
         "AIN24_2傳感器15高", "AIN24_2傳感器15低", "AIN24_2傳感器16開路", "AIN24_2傳感器16高", "AIN24_2傳感器16低", "AIN24_2傳感器17開路", _
         "AIN24_2傳感器17高", "AIN24_2傳感器17低", "AIN24_2傳感器18開路", "AIN24_2傳感器18高", "AIN24_2傳感器18低", "AIN24_2傳感器19開路", _
         "AIN24_2傳感器19高", "AIN24_2傳感器19低", "AIN24_2傳感器20開路", "AIN24_2傳感器20高", "AIN24_2傳感器20低", "AIN24_2傳感器21開路", _
         "AIN24_2傳感器21高", "AIN24_2傳感器21低", "AIN24_2傳感器22開路", "AIN24_2傳感器22高", "AIN24_2傳感器22低", "AIN24_2傳感器23開路", _
         "AIN24_2傳感器23高", "AIN24_2傳感器23低", "AIN24_2傳感器24開路", "AIN24_2傳感器24高", "AIN24_2傳感器24低", "功率因數低", "波形失真度高", _
         "發電電壓不平衡", "AIN8通信失敗", "AIN8傳感器1開路", "AIN8傳感器1高", "AIN8傳感器1低", "AIN8傳感器2開路", "AIN8傳感器2高", "AIN8傳感器2低", _
         "AIN8傳感器3開路", "AIN8傳感器3高", "AIN8傳感器3低", "AIN8傳感器4開路", "AIN8傳感器4高", "AIN8傳感器4低", "AIN8傳感器5開路", "AIN8傳感器5高", _
         "AIN8傳感器5低", "AIN8傳感器6開路", "AIN8傳感器6高", "AIN8傳感器6低", "AIN8傳感器7開路", "AIN8傳感器7高", "AIN8傳感器7低", "AIN8傳感器8開路", _
         "AIN8傳感器8高", "AIN8傳感器8低", "可編程傳感器3開路", "可編程傳感器3高", "可編程傳感器3低", "可編程傳感器3錯誤", "燃料堵塞報警", "增壓溫度高報警", "燃油溫度高報警", _
         "保留32", "循環開機通信失敗", "保留33", "保留34", "SGE02_4G通信失敗", "保留36", "保留37", "AIN16M02_1通信失敗", "AIN16M02_1傳感器1開路", _
         "AIN16M02_1傳感器1高", "AIN16M02_1傳感器1低", "AIN16M02_1傳感器2開路", "AIN16M02_1傳感器2高", "AIN16M02_1傳感器2低", _
         "AIN16M02_1傳感器3開路", "AIN16M02_1傳感器3高", "AIN16M02_1傳感器3低", "AIN16M02_1傳感器4開路", "AIN16M02_1傳感器4高", _
         "AIN16M02_1傳感器4低", "AIN16M02_1傳感器5開路", "AIN16M02_1傳感器5高", "AIN16M02_1傳感器5低", "AIN16M02_1傳感器6開路", _
         "AIN16M02_1傳感器6高", "AIN16M02_1傳感器6低", "AIN16M02_1傳感器7開路", "AIN16M02_1傳感器7高", "AIN16M02_1傳感器7低", _
         "AIN16M02_1傳感器8開路", "AIN16M02_1傳感器8高", "AIN16M02_1傳感器8低", "AIN16M02_1傳感器9開路", "AIN16M02_1傳感器9高", _
         "AIN16M02_1傳感器9低", "AIN16M02_1傳感器10開路", "AIN16M02_1傳感器10高", "AIN16M02_1傳感器10低", "AIN16M02_1傳感器K1開路", _
         "AIN16M02_1傳感器K1高", "AIN16M02_1傳感器K1低", "AIN16M02_1傳感器K2開路", "AIN16M02_1傳感器K2高", "AIN16M02_1傳感器K2低", _
         "AIN16M02_2通信失敗", "AIN16M02_2傳感器1開路", "AIN16M02_2傳感器1高", "AIN16M02_2傳感器1低", "AIN16M02_2傳感器2開路", _
         "AIN16M02_2傳感器2高", "AIN16M02_2傳感器2低", "AIN16M02_2傳感器3開路", "AIN16M02_2傳感器3高", "AIN16M02_2傳感器3低", _
         "AIN16M02_2傳感器4開路", "AIN16M02_2傳感器4高", "AIN16M02_2傳感器4低", "AIN16M02_2傳感器5開路", "AIN16M02_2傳感器5高", _
         "AIN16M02_2傳感器5低", "AIN16M02_2傳感器6開路", "AIN16M02_2傳感器6高", "AIN16M02_2傳感器6低", "AIN16M02_2傳感器7開路", _
         "AIN16M02_2傳感器7高", "AIN16M02_2傳感器7低", "AIN16M02_2傳感器8開路", "AIN16M02_2傳感器8高", "AIN16M02_2傳感器8低", _
         "AIN16M02_2傳感器9開路", "AIN16M02_2傳感器9高", "AIN16M02_2傳感器9低", "AIN16M02_2傳感器10開路", "AIN16M02_2傳感器10高", _
         "AIN16M02_2傳感器10低", "AIN16M02_2傳感器K1開路", "AIN16M02_2傳感器K1高", "AIN16M02_2傳感器K1低", "AIN16M02_2傳感器K2開路", _
         "AIN16M02_2傳感器K2高", "AIN16M02_2傳感器K2低", "BAC150CAN通信失敗", "保留40", "保留41", "保留42", "保留43", "保留44"}
        ' English alarms. Sensor blocks list Open, High and Low for each sensor in that order, so
        ' in the block starting at 202, sensor s opens at 202 + 3(s - 1); sensor 8 gives 223, 224
        ' and 225. Reserved texts such as those at 78, 233 and 315 to 319 hold their places, and
        ' removing one would shift every later code.
        OutputAlarm_E = New String() _
        {"Emergency Stop", "Over Speed", "Under Speed", "Speed Signal Lost", "Gen Over Freq", "Gen Under Freq", _
         "Gen Over Volt", "Gen Under Volt", "Fail to Start", "Gen Over Current", "Current Unbalance", "Earth Fault", _
         "Reverse Power", "Over Power", "Loss of Excitation", "ECU Comm Fail", "ECU Alarm", "High Temp Input", _
         "Low Oil Pressure Input", "MSC ID Error", "Voltage Bus Error", "GenPhase Sequence Error", _
         "Voltage Bus Phase Sequence Error", "Temperature Sensor Open", "High Engine Temp", "Low Engine Temp", _
         "Temperature Sensor Error", "Oil Pressure Sensor Open", "Oil Pressure High", "Oil Pressure Low", _
         "Oil Pressure Sensor Error", "Fuel Level Sensor Open", "Fuel Level High", "Fuel Level Low", _
         "Fuel Level Sensor Error", "Flexible Sensor 1 Open", "Flexible Sensor 1 High", "Flexible Sensor 1 Low", _
         "Flexible Sensor 1 Error", "Flexible Sensor 2 Open", "Flexible Sensor 2 High", "Flexible Sensor 2 Low", _
         "Flexible Sensor 2 Error", "Fail to Stop", "Charge Fail", "Battery Over Volt", "Battery Under Volt", _
         "Fail to Sync", "GOV at Limit", "AVR at Limit", "Insufficient Capacity", "Voltage Not Synced", _
         "Frequency Not Synced", "Phase Not Synced", "Mains Breaker Alarm", "Gen Breaker Alarm", "Mains Fail to Close", _
         "Gen Fail to Close", "Mains Fail to Open", "Gen Fail to Open", "Mains Over Freq", "Mains Under Freq", _
         "Mains Over Volt", "Mains Under Volt", "Mains ROCOF", "Mains Vector Shift", "Large Frequency Error", _
         "Too Few MSC Modules", "Maintenance 1 Due", "Maintenance 2 Due", "Maintenance 3 Due", "Low Water Level", _
         "Knock", "Gas Leak", "Gen Reverse Phase Sequence", "Gen Phase Loss", "MSC1 Comm Fail", "MSC2 Comm Fail", _
         "Reserved 1", "Breaker Transfer Fail", "Digital Input 1", "Digital Input 2", "Digital Input 3", _
         "Digital Input 4", "Digital Input 5", "Digital Input 6", "Digital Input 7", "Digital Input 8", _
         "Digital Input 9", "Digital Input 10", "Digital Input 11", "Digital Input 12", "PLC Function 1", _
         "PLC Function 2", "PLC Function 3", "PLC Function 4", "PLC Function 5", "PLC Function 6", "PLC Function 7", _
         "PLC Function 8", "PLC Function 9", "PLC Function 10", "PLC Function 11", "PLC Function 12", _
         "PLC Function 13", "PLC Function 14", "PLC Function 15", "PLC Function 16", "PLC Function 17", _
         "PLC Function 18", "PLC Function 19", "PLC Function 20", "DIN16 Comm Fail", "DIN16 Input 1", "DIN16 Input 2", _
         "DIN16 Input 3", "DIN16 Input 4", "DIN16 Input 5", "DIN16 Input 6", "DIN16 Input 7", "DIN16 Input 8", _
         "DIN16 Input 9", "DIN16 Input 10", "DIN16 Input 11", "DIN16 Input 12", "DIN16 Input 13", "DIN16 Input 14", _
         "DIN16 Input 15", "DIN16 Input 16", "DOUT16 Comm Fail", "AIN24_1 Comm Fail", "AIN24_1 Cylinder Temp High", _
         "AIN24_1 Exhaust Temp High", "AIN24_1 Cylinder Temp Difference", "AIN24_1 Sensor 15 Open", _
         "AIN24_1 Sensor 15 High", "AIN24_1 Sensor 15 Low", "AIN24_1 Sensor 16 Open", "AIN24_1 Sensor 16 High", _
         "AIN24_1 Sensor 16 Low", "AIN24_1 Sensor 17 Open", "AIN24_1 Sensor 17 High", "AIN24_1 Sensor 17 Low", _
         "AIN24_1 Sensor 18 Open", "AIN24_1 Sensor 18 High", "AIN24_1 Sensor 18 Low", "AIN24_1 Sensor 19 Open", _
         "AIN24_1 Sensor 19 High", "AIN24_1 Sensor 19 Low", "AIN24_1 Sensor 20 Open", "AIN24_1 Sensor 20 High", _
         "AIN24_1 Sensor 20 Low", "AIN24_1 Sensor 21 Open", "AIN24_1 Sensor 21 High", "AIN24_1 Sensor 21 Low", _
         "AIN24_1 Sensor 22 Open", "AIN24_1 Sensor 22 High", "AIN24_1 Sensor 22 Low", "AIN24_1 Sensor 23 Open", _
         "AIN24_1 Sensor 23 High", "AIN24_1 Sensor 23 Low", "AIN24_1 Sensor 24 Open", "AIN24_1 Sensor 24 High", _
         "AIN24_1 Sensor 24 Low", "AIN24_2 Comm Fail", "AIN24_2 Cylinder Temp High", "AIN24_2 Exhaust Temp High", _
         "AIN24_2 Cylinder Temp Difference", "AIN24_2 Sensor 15 Open", "AIN24_2 Sensor 15 High", _
         "AIN24_2 Sensor 15 Low", "AIN24_2 Sensor 16 Open", "AIN24_2 Sensor 16 High", "AIN24_2 Sensor 16 Low", _
         "AIN24_2 Sensor 17 Open", "AIN24_2 Sensor 17 High", "AIN24_2 Sensor 17 Low", "AIN24_2 Sensor 18 Open", _
         "AIN24_2 Sensor 18 High", "AIN24_2 Sensor 18 Low", "AIN24_2 Sensor 19 Open", "AIN24_2 Sensor 19 High", _
         "AIN24_2 Sensor 19 Low", "AIN24_2 Sensor 20 Open", "AIN24_2 Sensor 20 High", "AIN24_2 Sensor 20 Low", _
         "AIN24_2 Sensor 21 Open", "AIN24_2 Sensor 21 High", "AIN24_2 Sensor 21 Low", "AIN24_2 Sensor 22 Open", _
         "AIN24_2 Sensor 22 High", "AIN24_2 Sensor 22 Low", "AIN24_2 Sensor 23 Open", "AIN24_2 Sensor 23 High", _
         "AIN24_2 Sensor 23 Low", "AIN24_2 Sensor 24 Open", "AIN24_2 Sensor 24 High", "AIN24_2 Sensor 24 Low", _
         "Low Power Factor", "High Waveform Distortion", "Gen Voltage Unbalance", "AIN8 Comm Fail", _
         "AIN8 Sensor 1 Open", "AIN8 Sensor 1 High", "AIN8 Sensor 1 Low", "AIN8 Sensor 2 Open", "AIN8 Sensor 2 High", _
         "AIN8 Sensor 2 Low", "AIN8 Sensor 3 Open", "AIN8 Sensor 3 High", "AIN8 Sensor 3 Low", "AIN8 Sensor 4 Open", _
         "AIN8 Sensor 4 High", "AIN8 Sensor 4 Low", "AIN8 Sensor 5 Open", "AIN8 Sensor 5 High", "AIN8 Sensor 5 Low", _
         "AIN8 Sensor 6 Open", "AIN8 Sensor 6 High", "AIN8 Sensor 6 Low", "AIN8 Sensor 7 Open", "AIN8 Sensor 7 High", _
         "AIN8 Sensor 7 Low", "AIN8 Sensor 8 Open", "AIN8 Sensor 8 High", "AIN8 Sensor 8 Low", _
         "Flexible Sensor 3 Open", "Flexible Sensor 3 High", "Flexible Sensor 3 Low", "Flexible Sensor 3 Error", _
         "Fuel Blocked", "High Boost Temp", "High Fuel Temp", "Reserved 32", "Cyclic Start Comm Fail", "Reserved 33", _
         "Reserved 34", "SGE02_4G Comm Fail", "Reserved 36", "Reserved 37", "AIN16M02_1 Comm Fail", _
         "AIN16M02_1 Sensor 1 Open", "AIN16M02_1 Sensor 1 High", "AIN16M02_1 Sensor 1 Low", "AIN16M02_1 Sensor 2 Open", _
         "AIN16M02_1 Sensor 2 High", "AIN16M02_1 Sensor 2 Low", "AIN16M02_1 Sensor 3 Open", "AIN16M02_1 Sensor 3 High", _
         "AIN16M02_1 Sensor 3 Low", "AIN16M02_1 Sensor 4 Open", "AIN16M02_1 Sensor 4 High", "AIN16M02_1 Sensor 4 Low", _
         "AIN16M02_1 Sensor 5 Open", "AIN16M02_1 Sensor 5 High", "AIN16M02_1 Sensor 5 Low", "AIN16M02_1 Sensor 6 Open", _
         "AIN16M02_1 Sensor 6 High", "AIN16M02_1 Sensor 6 Low", "AIN16M02_1 Sensor 7 Open", "AIN16M02_1 Sensor 7 High", _
         "AIN16M02_1 Sensor 7 Low", "AIN16M02_1 Sensor 8 Open", "AIN16M02_1 Sensor 8 High", "AIN16M02_1 Sensor 8 Low", _
         "AIN16M02_1 Sensor 9 Open", "AIN16M02_1 Sensor 9 High", "AIN16M02_1 Sensor 9 Low", _
         "AIN16M02_1 Sensor 10 Open", "AIN16M02_1 Sensor 10 High", "AIN16M02_1 Sensor 10 Low", _
         "AIN16M02_1 Sensor K1 Open", "AIN16M02_1 Sensor K1 High", "AIN16M02_1 Sensor K1 Low", _
         "AIN16M02_1 Sensor K2 Open", "AIN16M02_1 Sensor K2 High", "AIN16M02_1 Sensor K2 Low", "AIN16M02_2 Comm Fail", _
         "AIN16M02_2 Sensor 1 Open", "AIN16M02_2 Sensor 1 High", "AIN16M02_2 Sensor 1 Low", "AIN16M02_2 Sensor 2 Open", _
         "AIN16M02_2 Sensor 2 High", "AIN16M02_2 Sensor 2 Low", "AIN16M02_2 Sensor 3 Open", "AIN16M02_2 Sensor 3 High", _
         "AIN16M02_2 Sensor 3 Low", "AIN16M02_2 Sensor 4 Open", "AIN16M02_2 Sensor 4 High", "AIN16M02_2 Sensor 4 Low", _
         "AIN16M02_2 Sensor 5 Open", "AIN16M02_2 Sensor 5 High", "AIN16M02_2 Sensor 5 Low", "AIN16M02_2 Sensor 6 Open", _
         "AIN16M02_2 Sensor 6 High", "AIN16M02_2 Sensor 6 Low", "AIN16M02_2 Sensor 7 Open", "AIN16M02_2 Sensor 7 High", _
         "AIN16M02_2 Sensor 7 Low", "AIN16M02_2 Sensor 8 Open", "AIN16M02_2 Sensor 8 High", "AIN16M02_2 Sensor 8 Low", _
         "AIN16M02_2 Sensor 9 Open", "AIN16M02_2 Sensor 9 High", "AIN16M02_2 Sensor 9 Low", _
         "AIN16M02_2 Sensor 10 Open", "AIN16M02_2 Sensor 10 High", "AIN16M02_2 Sensor 10 Low", _
         "AIN16M02_2 Sensor K1 Open", "AIN16M02_2 Sensor K1 High", "AIN16M02_2 Sensor K1 Low", _
         "AIN16M02_2 Sensor K2 Open", "AIN16M02_2 Sensor K2 High", "AIN16M02_2 Sensor K2 Low", "BAC150CAN Comm Fail", _
         "Reserved 40", "Reserved 41", "Reserved 42", "Reserved 43", "Reserved 44"}
        ' Holds the same texts, in the same order, as OutputAlarm_C. The two are separate arrays,
        ' so an edit to one does not change the other.
        AlarmStr_C = New String() _
        {"紧急停机报警", "超速报警", "欠速报警", "速度信号丢失", "发电过频", "发电欠频", "发电过压", "发电欠压", "起动失败报警", "发电过流", "电流不平衡", "接地故障", _
         "逆功率报警", "过功率报警", "失磁故障", "ECU通信失败", "ECU报警", "温度高输入报警", "油压低输入报警", "MSC_ID错误", "电压总线错误", "发电相序错误", _
         "电压总线相序错误", "温度传感器开路", "发动机温度高", "发动机温度低", "温度传感器错误", "油压传感器开路", "油压高", "油压低", "油压传感器错误", "燃油位传感器开路", "燃油位高", _
         "燃油位低", "燃油位传感器错误", "可编程传感器1开路", "可编程传感器1高", "可编程传感器1低", "可编程传感器1错误", "可编程传感器2开路", "可编程传感器2高", "可编程传感器2低", _
         "可编程传感器2错误", "停机失败", "充电失败", "电池过压", "电池欠压", "同步失败", "GOV达到限制值", "AVR达到限制值", "发电容量不足", "电压不同步", "频率不同步", _
         "相位不同步", "市电开关报警", "发电开关报警", "市电合闸失败", "发电合闸失败", "市电分闸失败", "发电分闸失败", "市电过频", "市电欠频", "市电过压", "市电欠压", "市电频率变化", _
         "市电矢量漂移", "频率误差大警告", "MSC模块少", "维护1时间到", "维护2时间到", "维护3时间到", "水位低报警", "爆震报警", "燃气泄漏报警", "发电逆相序", "发电缺相", _
         "MSC1通信失败", "MSC2通信失败", "保留1", "开关转换失败", "开关量输入口1", "开关量输入口2", "开关量输入口3", "开关量输入口4", "开关量输入口5", "开关量输入口6", _
         "开关量输入口7", "开关量输入口8", "开关量输入口9", "开关量输入口10", "开关量输入口11", "开关量输入口12", "PLC功能1", "PLC功能2", "PLC功能3", "PLC功能4", _
         "PLC功能5", "PLC功能6", "PLC功能7", "PLC功能8", "PLC功能9", "PLC功能10", "PLC功能11", "PLC功能12", "PLC功能13", "PLC功能14", _
         "PLC功能15", "PLC功能16", "PLC功能17", "PLC功能18", "PLC功能19", "PLC功能20", "DIN16通信失败", "DIN16输入1", "DIN16输入2", _
         "DIN16输入3", "DIN16输入4", "DIN16输入5", "DIN16输入6", "DIN16输入7", "DIN16输入8", "DIN16输入9", "DIN16输入10", "DIN16输入11", _
         "DIN16输入12", "DIN16输入13", "DIN16输入14", "DIN16输入15", "DIN16输入16", "DOUT16通信失败", "AIN24_1通信失败", "AIN24_1缸温高", _
         "AIN24_1排温高", "AIN24_1缸温差大", "AIN24_1传感器15开路", "AIN24_1传感器15高", "AIN24_1传感器15低", "AIN24_1传感器16开路", _
         "AIN24_1传感器16高", "AIN24_1传感器16低", "AIN24_1传感器17开路", "AIN24_1传感器17高", "AIN24_1传感器17低", "AIN24_1传感器18开路", _
         "AIN24_1传感器18高", "AIN24_1传感器18低", "AIN24_1传感器19开路", "AIN24_1传感器19高", "AIN24_1传感器19低", "AIN24_1传感器20开路", _
         "AIN24_1传感器20高", "AIN24_1传感器20低", "AIN24_1传感器21开路", "AIN24_1传感器21高", "AIN24_1传感器21低", "AIN24_1传感器22开路", _
         "AIN24_1传感器22高", "AIN24_1传感器22低", "AIN24_1传感器23开路", "AIN24_1传感器23高", "AIN24_1传感器23低", "AIN24_1传感器24开路", _
         "AIN24_1传感器24高", "AIN24_1传感器24低", "AIN24_2通信失败", "AIN24_2缸温高", "AIN24_2排温高", "AIN24_2缸温差大", "AIN24_2传感器15开路", _
         "AIN24_2传感器15高", "AIN24_2传感器15低", "AIN24_2传感器16开路", "AIN24_2传感器16高", "AIN24_2传感器16低", "AIN24_2传感器17开路", _
         "AIN24_2传感器17高", "AIN24_2传感器17低", "AIN24_2传感器18开路", "AIN24_2传感器18高", "AIN24_2传感器18低", "AIN24_2传感器19开路", _
         "AIN24_2传感器19高", "AIN24_2传感器19低", "AIN24_2传感器20开路", "AIN24_2传感器20高", "AIN24_2传感器20低", "AIN24_2传感器21开路", _
         "AIN24_2传感器21高", "AIN24_2传感器21低", "AIN24_2传感器22开路", "AIN24_2传感器22高", "AIN24_2传感器22低", "AIN24_2传感器23开路", _
         "AIN24_2传感器23高", "AIN24_2传感器23低", "AIN24_2传感器24开路", "AIN24_2传感器24高", "AIN24_2传感器24低", "功率因数低", "波形失真度高", _
         "发电电压不平衡", "AIN8通信失败", "AIN8传感器1开路", "AIN8传感器1高", "AIN8传感器1低", "AIN8传感器2开路", "AIN8传感器2高", "AIN8传感器2低", _
         "AIN8传感器3开路", "AIN8传感器3高", "AIN8传感器3低", "AIN8传感器4开路", "AIN8传感器4高", "AIN8传感器4低", "AIN8传感器5开路", "AIN8传感器5高", _
         "AIN8传感器5低", "AIN8传感器6开路", "AIN8传感器6高", "AIN8传感器6低", "AIN8传感器7开路", "AIN8传感器7高", "AIN8传感器7低", "AIN8传感器8开路", _
         "AIN8传感器8高", "AIN8传感器8低", "可编程传感器3开路", "可编程传感器3高", "可编程传感器3低", "可编程传感器3错误", "燃料堵塞报警", "增压温度高报警", "燃油温度高报警", _
         "保留32", "循环开机通信失败", "保留33", "保留34", "SGE02_4G通信失败", "保留36", "保留37", "AIN16M02_1通信失败", "AIN16M02_1传感器1开路", _
         "AIN16M02_1传感器1高", "AIN16M02_1传感器1低", "AIN16M02_1传感器2开路", "AIN16M02_1传感器2高", "AIN16M02_1传感器2低", _
         "AIN16M02_1传感器3开路", "AIN16M02_1传感器3高", "AIN16M02_1传感器3低", "AIN16M02_1传感器4开路", "AIN16M02_1传感器4高", _
         "AIN16M02_1传感器4低", "AIN16M02_1传感器5开路", "AIN16M02_1传感器5高", "AIN16M02_1传感器5低", "AIN16M02_1传感器6开路", _
         "AIN16M02_1传感器6高", "AIN16M02_1传感器6低", "AIN16M02_1传感器7开路", "AIN16M02_1传感器7高", "AIN16M02_1传感器7低", _
         "AIN16M02_1传感器8开路", "AIN16M02_1传感器8高", "AIN16M02_1传感器8低", "AIN16M02_1传感器9开路", "AIN16M02_1传感器9高", _
         "AIN16M02_1传感器9低", "AIN16M02_1传感器10开路", "AIN16M02_1传感器10高", "AIN16M02_1传感器10低", "AIN16M02_1传感器K1开路", _
         "AIN16M02_1传感器K1高", "AIN16M02_1传感器K1低", "AIN16M02_1传感器K2开路", "AIN16M02_1传感器K2高", "AIN16M02_1传感器K2低", _
         "AIN16M02_2通信失败", "AIN16M02_2传感器1开路", "AIN16M02_2传感器1高", "AIN16M02_2传感器1低", "AIN16M02_2传感器2开路", _
         "AIN16M02_2传感器2高", "AIN16M02_2传感器2低", "AIN16M02_2传感器3开路", "AIN16M02_2传感器3高", "AIN16M02_2传感器3低", _
         "AIN16M02_2传感器4开路", "AIN16M02_2传感器4高", "AIN16M02_2传感器4低", "AIN16M02_2传感器5开路", "AIN16M02_2传感器5高", _
         "AIN16M02_2传感器5低", "AIN16M02_2传感器6开路", "AIN16M02_2传感器6高", "AIN16M02_2传感器6低", "AIN16M02_2传感器7开路", _
         "AIN16M02_2传感器7高", "AIN16M02_2传感器7低", "AIN16M02_2传感器8开路", "AIN16M02_2传感器8高", "AIN16M02_2传感器8低", _
         "AIN16M02_2传感器9开路", "AIN16M02_2传感器9高", "AIN16M02_2传感器9低", "AIN16M02_2传感器10开路", "AIN16M02_2传感器10高", _
         "AIN16M02_2传感器10低", "AIN16M02_2传感器K1开路", "AIN16M02_2传感器K1高", "AIN16M02_2传感器K1低", "AIN16M02_2传感器K2开路", _
         "AIN16M02_2传感器K2高", "AIN16M02_2传感器K2低", "BAC150CAN通信失败", "保留40", "保留41", "保留42", "保留43", "保留44"}
        ' Traditional-script alarm texts, a second copy of OutputAlarm_TW; entry 198, for example,
        ' is 功率因數低 in both.
        AlarmStr_TW = New String() _
        {"緊急停機報警", "超速報警", "欠速報警", "速度信號丟失", "發電過頻", "發電欠頻", "發電過壓", "發電欠壓", "起動失敗報警", "發電過流", "電流不平衡", "接地故障", _
         "逆功率報警", "過功率報警", "失磁故障", "ECU通信失敗", "ECU報警", "溫度高輸入報警", "油壓低輸入報警", "MSC_ID錯誤", "電壓總線錯誤", "發電相序錯誤", _
         "電壓總線相序錯誤", "溫度傳感器開路", "發動機溫度高", "發動機溫度低", "溫度傳感器錯誤", "油壓傳感器開路", "油壓高", "油壓低", "油壓傳感器錯誤", "燃油位傳感器開路", "燃油位高", _
         "燃油位低", "燃油位傳感器錯誤", "可編程傳感器1開路", "可編程傳感器1高", "可編程傳感器1低", "可編程傳感器1錯誤", "可編程傳感器2開路", "可編程傳感器2高", "可編程傳感器2低", _
         "可編程傳感器2錯誤", "停機失敗", "充電失敗", "電池過壓", "電池欠壓", "同步失敗", "GOV達到限制值", "AVR達到限制值", "發電容量不足", "電壓不同步", "頻率不同步", _
         "相位不同步", "市電開關報警", "發電開關報警", "市電合閘失敗", "發電合閘失敗", "市電分閘失敗", "發電分閘失敗", "市電過頻", "市電欠頻", "市電過壓", "市電欠壓", "市電頻率變化", _
         "市電矢量漂移", "頻率誤差大警告", "MSC模塊少", "維護1時間到", "維護2時間到", "維護3時間到", "水位低報警", "爆震報警", "燃氣泄漏報警", "發電逆相序", "發電缺相", _
         "MSC1通信失敗", "MSC2通信失敗", "保留1", "開關轉換失敗", "開關量輸入口1", "開關量輸入口2", "開關量輸入口3", "開關量輸入口4", "開關量輸入口5", "開關量輸入口6", _
         "開關量輸入口7", "開關量輸入口8", "開關量輸入口9", "開關量輸入口10", "開關量輸入口11", "開關量輸入口12", "PLC功能1", "PLC功能2", "PLC功能3", "PLC功能4", _
         "PLC功能5", "PLC功能6", "PLC功能7", "PLC功能8", "PLC功能9", "PLC功能10", "PLC功能11", "PLC功能12", "PLC功能13", "PLC功能14", _
         "PLC功能15", "PLC功能16", "PLC功能17", "PLC功能18", "PLC功能19", "PLC功能20", "DIN16通信失敗", "DIN16輸入1", "DIN16輸入2", _
         "DIN16輸入3", "DIN16輸入4", "DIN16輸入5", "DIN16輸入6", "DIN16輸入7", "DIN16輸入8", "DIN16輸入9", "DIN16輸入10", "DIN16輸入11", _
         "DIN16輸入12", "DIN16輸入13", "DIN16輸入14", "DIN16輸入15", "DIN16輸入16", "DOUT16通信失敗", "AIN24_1通信失敗", "AIN24_1缸溫高", _
         "AIN24_1排溫高", "AIN24_1缸溫差大", "AIN24_1傳感器15開路", "AIN24_1傳感器15高", "AIN24_1傳感器15低", "AIN24_1傳感器16開路", _
         "AIN24_1傳感器16高", "AIN24_1傳感器16低", "AIN24_1傳感器17開路", "AIN24_1傳感器17高", "AIN24_1傳感器17低", "AIN24_1傳感器18開路", _
         "AIN24_1傳感器18高", "AIN24_1傳感器18低", "AIN24_1傳感器19開路", "AIN24_1傳感器19高", "AIN24_1傳感器19低", "AIN24_1傳感器20開路", _
         "AIN24_1傳感器20高", "AIN24_1傳感器20低", "AIN24_1傳感器21開路", "AIN24_1傳感器21高", "AIN24_1傳感器21低", "AIN24_1傳感器22開路", _
         "AIN24_1傳感器22高", "AIN24_1傳感器22低", "AIN24_1傳感器23開路", "AIN24_1傳感器23高", "AIN24_1傳感器23低", "AIN24_1傳感器24開路", _
         "AIN24_1傳感器24高", "AIN24_1傳感器24低", "AIN24_2通信失敗", "AIN24_2缸溫高", "AIN24_2排溫高", "AIN24_2缸溫差大", "AIN24_2傳感器15開路", _
         "AIN24_2傳感器15高", "AIN24_2傳感器15低", "AIN24_2傳感器16開路", "AIN24_2傳感器16高", "AIN24_2傳感器16低", "AIN24_2傳感器17開路", _
         "AIN24_2傳感器17高", "AIN24_2傳感器17低", "AIN24_2傳感器18開路", "AIN24_2傳感器18高", "AIN24_2傳感器18低", "AIN24_2傳感器19開路", _
         "AIN24_2傳感器19高", "AIN24_2傳感器19低", "AIN24_2傳感器20開路", "AIN24_2傳感器20高", "AIN24_2傳感器20低", "AIN24_2傳感器21開路", _
         "AIN24_2傳感器21高", "AIN24_2傳感器21低", "AIN24_2傳感器22開路", "AIN24_2傳感器22高", "AIN24_2傳感器22低", "AIN24_2傳感器23開路", _
         "AIN24_2傳感器23高", "AIN24_2傳感器23低", "AIN24_2傳感器24開路", "AIN24_2傳感器24高", "AIN24_2傳感器24低", "功率因數低", "波形失真度高", _
         "發電電壓不平衡", "AIN8通信失敗", "AIN8傳感器1開路", "AIN8傳感器1高", "AIN8傳感器1低", "AIN8傳感器2開路", "AIN8傳感器2高", "AIN8傳感器2低", _
         "AIN8傳感器3開路", "AIN8傳感器3高", "AIN8傳感器3低", "AIN8傳感器4開路", "AIN8傳感器4高", "AIN8傳感器4低", "AIN8傳感器5開路", "AIN8傳感器5高", _
         "AIN8傳感器5低", "AIN8傳感器6開路", "AIN8傳感器6高", "AIN8傳感器6低", "AIN8傳感器7開路", "AIN8傳感器7高", "AIN8傳感器7低", "AIN8傳感器8開路", _
         "AIN8傳感器8高", "AIN8傳感器8低", "可編程傳感器3開路", "可編程傳感器3高", "可編程傳感器3低", "可編程傳感器3錯誤", "燃料堵塞報警", "增壓溫度高報警", "燃油溫度高報警", _
         "保留32", "循環開機通信失敗", "保留33", "保留34", "SGE02_4G通信失敗", "保留36", "保留37", "AIN16M02_1通信失敗", "AIN16M02_1傳感器1開路", _
         "AIN16M02_1傳感器1高", "AIN16M02_1傳感器1低", "AIN16M02_1傳感器2開路", "AIN16M02_1傳感器2高", "AIN16M02_1傳感器2低", _
         "AIN16M02_1傳感器3開路", "AIN16M02_1傳感器3高", "AIN16M02_1傳感器3低", "AIN16M02_1傳感器4開路", "AIN16M02_1傳感器4高", _
         "AIN16M02_1傳感器4低", "AIN16M02_1傳感器5開路", "AIN16M02_1傳感器5高", "AIN16M02_1傳感器5低", "AIN16M02_1傳感器6開路", _
         "AIN16M02_1傳感器6高", "AIN16M02_1傳感器6低", "AIN16M02_1傳感器7開路", "AIN16M02_1傳感器7高", "AIN16M02_1傳感器7低", _
         "AIN16M02_1傳感器8開路", "AIN16M02_1傳感器8高", "AIN16M02_1傳感器8低", "AIN16M02_1傳感器9開路", "AIN16M02_1傳感器9高", _
         "AIN16M02_1傳感器9低", "AIN16M02_1傳感器10開路", "AIN16M02_1傳感器10高", "AIN16M02_1傳感器10低", "AIN16M02_1傳感器K1開路", _
         "AIN16M02_1傳感器K1高", "AIN16M02_1傳感器K1低", "AIN16M02_1傳感器K2開路", "AIN16M02_1傳感器K2高", "AIN16M02_1傳感器K2低", _
         "AIN16M02_2通信失敗", "AIN16M02_2傳感器1開路", "AIN16M02_2傳感器1高", "AIN16M02_2傳感器1低", "AIN16M02_2傳感器2開路", _
         "AIN16M02_2傳感器2高", "AIN16M02_2傳感器2低", "AIN16M02_2傳感器3開路", "AIN16M02_2傳感器3高", "AIN16M02_2傳感器3低", _
         "AIN16M02_2傳感器4開路", "AIN16M02_2傳感器4高", "AIN16M02_2傳感器4低", "AIN16M02_2傳感器5開路", "AIN16M02_2傳感器5高", _
         "AIN16M02_2傳感器5低", "AIN16M02_2傳感器6開路", "AIN16M02_2傳感器6高", "AIN16M02_2傳感器6低", "AIN16M02_2傳感器7開路", _
         "AIN16M02_2傳感器7高", "AIN16M02_2傳感器7低", "AIN16M02_2傳感器8開路", "AIN16M02_2傳感器8高", "AIN16M02_2傳感器8低", _
         "AIN16M02_2傳感器9開路", "AIN16M02_2傳感器9高", "AIN16M02_2傳感器9低", "AIN16M02_2傳感器10開路", "AIN16M02_2傳感器10高", _
         "AIN16M02_2傳感器10低", "AIN16M02_2傳感器K1開路", "AIN16M02_2傳感器K1高", "AIN16M02_2傳感器K1低", "AIN16M02_2傳感器K2開路", _
         "AIN16M02_2傳感器K2高", "AIN16M02_2傳感器K2低", "BAC150CAN通信失敗", "保留40", "保留41", "保留42", "保留43", "保留44"}
        ' English alarm texts, again the 320 entries of OutputAlarm_E. The communication-failure
        ' text at 112 is followed by its inputs 1 to 16 at 113 to 128, so input n of that group is
        ' entry 112 + n.
        AlarmStr_E = New String() _
        {"Emergency Stop", "Over Speed", "Under Speed", "Speed Signal Lost", "Gen Over Freq", "Gen Under Freq", _
         "Gen Over Volt", "Gen Under Volt", "Fail to Start", "Gen Over Current", "Current Unbalance", "Earth Fault", _
         "Reverse Power", "Over Power", "Loss of Excitation", "ECU Comm Fail", "ECU Alarm", "High Temp Input", _
         "Low Oil Pressure Input", "MSC ID Error", "Voltage Bus Error", "GenPhase Sequence Error", _
         "Voltage Bus Phase Sequence Error", "Temperature Sensor Open", "High Engine Temp", "Low Engine Temp", _
         "Temperature Sensor Error", "Oil Pressure Sensor Open", "Oil Pressure High", "Oil Pressure Low", _
         "Oil Pressure Sensor Error", "Fuel Level Sensor Open", "Fuel Level High", "Fuel Level Low", _
         "Fuel Level Sensor Error", "Flexible Sensor 1 Open", "Flexible Sensor 1 High", "Flexible Sensor 1 Low", _
         "Flexible Sensor 1 Error", "Flexible Sensor 2 Open", "Flexible Sensor 2 High", "Flexible Sensor 2 Low", _
         "Flexible Sensor 2 Error", "Fail to Stop", "Charge Fail", "Battery Over Volt", "Battery Under Volt", _
         "Fail to Sync", "GOV at Limit", "AVR at Limit", "Insufficient Capacity", "Voltage Not Synced", _
         "Frequency Not Synced", "Phase Not Synced", "Mains Breaker Alarm", "Gen Breaker Alarm", "Mains Fail to Close", _
         "Gen Fail to Close", "Mains Fail to Open", "Gen Fail to Open", "Mains Over Freq", "Mains Under Freq", _
         "Mains Over Volt", "Mains Under Volt", "Mains ROCOF", "Mains Vector Shift", "Large Frequency Error", _
         "Too Few MSC Modules", "Maintenance 1 Due", "Maintenance 2 Due", "Maintenance 3 Due", "Low Water Level", _
         "Knock", "Gas Leak", "Gen Reverse Phase Sequence", "Gen Phase Loss", "MSC1 Comm Fail", "MSC2 Comm Fail", _
         "Reserved 1", "Breaker Transfer Fail", "Digital Input 1", "Digital Input 2", "Digital Input 3", _
         "Digital Input 4", "Digital Input 5", "Digital Input 6", "Digital Input 7", "Digital Input 8", _
         "Digital Input 9", "Digital Input 10", "Digital Input 11", "Digital Input 12", "PLC Function 1", _
         "PLC Function 2", "PLC Function 3", "PLC Function 4", "PLC Function 5", "PLC Function 6", "PLC Function 7", _
         "PLC Function 8", "PLC Function 9", "PLC Function 10", "PLC Function 11", "PLC Function 12", _
         "PLC Function 13", "PLC Function 14", "PLC Function 15", "PLC Function 16", "PLC Function 17", _
         "PLC Function 18", "PLC Function 19", "PLC Function 20", "DIN16 Comm Fail", "DIN16 Input 1", "DIN16 Input 2", _
         "DIN16 Input 3", "DIN16 Input 4", "DIN16 Input 5", "DIN16 Input 6", "DIN16 Input 7", "DIN16 Input 8", _
         "DIN16 Input 9", "DIN16 Input 10", "DIN16 Input 11", "DIN16 Input 12", "DIN16 Input 13", "DIN16 Input 14", _
         "DIN16 Input 15", "DIN16 Input 16", "DOUT16 Comm Fail", "AIN24_1 Comm Fail", "AIN24_1 Cylinder Temp High", _
         "AIN24_1 Exhaust Temp High", "AIN24_1 Cylinder Temp Difference", "AIN24_1 Sensor 15 Open", _
         "AIN24_1 Sensor 15 High", "AIN24_1 Sensor 15 Low", "AIN24_1 Sensor 16 Open", "AIN24_1 Sensor 16 High", _
         "AIN24_1 Sensor 16 Low", "AIN24_1 Sensor 17 Open", "AIN24_1 Sensor 17 High", "AIN24_1 Sensor 17 Low", _
         "AIN24_1 Sensor 18 Open", "AIN24_1 Sensor 18 High", "AIN24_1 Sensor 18 Low", "AIN24_1 Sensor 19 Open", _
         "AIN24_1 Sensor 19 High", "AIN24_1 Sensor 19 Low", "AIN24_1 Sensor 20 Open", "AIN24_1 Sensor 20 High", _
         "AIN24_1 Sensor 20 Low", "AIN24_1 Sensor 21 Open", "AIN24_1 Sensor 21 High", "AIN24_1 Sensor 21 Low", _
         "AIN24_1 Sensor 22 Open", "AIN24_1 Sensor 22 High", "AIN24_1 Sensor 22 Low", "AIN24_1 Sensor 23 Open", _
         "AIN24_1 Sensor 23 High", "AIN24_1 Sensor 23 Low", "AIN24_1 Sensor 24 Open", "AIN24_1 Sensor 24 High", _
         "AIN24_1 Sensor 24 Low", "AIN24_2 Comm Fail", "AIN24_2 Cylinder Temp High", "AIN24_2 Exhaust Temp High", _
         "AIN24_2 Cylinder Temp Difference", "AIN24_2 Sensor 15 Open", "AIN24_2 Sensor 15 High", _
         "AIN24_2 Sensor 15 Low", "AIN24_2 Sensor 16 Open", "AIN24_2 Sensor 16 High", "AIN24_2 Sensor 16 Low", _
         "AIN24_2 Sensor 17 Open", "AIN24_2 Sensor 17 High", "AIN24_2 Sensor 17 Low", "AIN24_2 Sensor 18 Open", _
         "AIN24_2 Sensor 18 High", "AIN24_2 Sensor 18 Low", "AIN24_2 Sensor 19 Open", "AIN24_2 Sensor 19 High", _
         "AIN24_2 Sensor 19 Low", "AIN24_2 Sensor 20 Open", "AIN24_2 Sensor 20 High", "AIN24_2 Sensor 20 Low", _
         "AIN24_2 Sensor 21 Open", "AIN24_2 Sensor 21 High", "AIN24_2 Sensor 21 Low", "AIN24_2 Sensor 22 Open", _
         "AIN24_2 Sensor 22 High", "AIN24_2 Sensor 22 Low", "AIN24_2 Sensor 23 Open", "AIN24_2 Sensor 23 High", _
         "AIN24_2 Sensor 23 Low", "AIN24_2 Sensor 24 Open", "AIN24_2 Sensor 24 High", "AIN24_2 Sensor 24 Low", _
         "Low Power Factor", "High Waveform Distortion", "Gen Voltage Unbalance", "AIN8 Comm Fail", _
         "AIN8 Sensor 1 Open", "AIN8 Sensor 1 High", "AIN8 Sensor 1 Low", "AIN8 Sensor 2 Open", "AIN8 Sensor 2 High", _
         "AIN8 Sensor 2 Low", "AIN8 Sensor 3 Open", "AIN8 Sensor 3 High", "AIN8 Sensor 3 Low", "AIN8 Sensor 4 Open", _
         "AIN8 Sensor 4 High", "AIN8 Sensor 4 Low", "AIN8 Sensor 5 Open", "AIN8 Sensor 5 High", "AIN8 Sensor 5 Low", _
         "AIN8 Sensor 6 Open", "AIN8 Sensor 6 High", "AIN8 Sensor 6 Low", "AIN8 Sensor 7 Open", "AIN8 Sensor 7 High", _
         "AIN8 Sensor 7 Low", "AIN8 Sensor 8 Open", "AIN8 Sensor 8 High", "AIN8 Sensor 8 Low", _
         "Flexible Sensor 3 Open", "Flexible Sensor 3 High", "Flexible Sensor 3 Low", "Flexible Sensor 3 Error", _
         "Fuel Blocked", "High Boost Temp", "High Fuel Temp", "Reserved 32", "Cyclic Start Comm Fail", "Reserved 33", _
         "Reserved 34", "SGE02_4G Comm Fail", "Reserved 36", "Reserved 37", "AIN16M02_1 Comm Fail", _
         "AIN16M02_1 Sensor 1 Open", "AIN16M02_1 Sensor 1 High", "AIN16M02_1 Sensor 1 Low", "AIN16M02_1 Sensor 2 Open", _
         "AIN16M02_1 Sensor 2 High", "AIN16M02_1 Sensor 2 Low", "AIN16M02_1 Sensor 3 Open", "AIN16M02_1 Sensor 3 High", _
         "AIN16M02_1 Sensor 3 Low", "AIN16M02_1 Sensor 4 Open", "AIN16M02_1 Sensor 4 High", "AIN16M02_1 Sensor 4 Low", _
         "AIN16M02_1 Sensor 5 Open", "AIN16M02_1 Sensor 5 High", "AIN16M02_1 Sensor 5 Low", "AIN16M02_1 Sensor 6 Open", _
         "AIN16M02_1 Sensor 6 High", "AIN16M02_1 Sensor 6 Low", "AIN16M02_1 Sensor 7 Open", "AIN16M02_1 Sensor 7 High", _
         "AIN16M02_1 Sensor 7 Low", "AIN16M02_1 Sensor 8 Open", "AIN16M02_1 Sensor 8 High", "AIN16M02_1 Sensor 8 Low", _
         "AIN16M02_1 Sensor 9 Open", "AIN16M02_1 Sensor 9 High", "AIN16M02_1 Sensor 9 Low", _
         "AIN16M02_1 Sensor 10 Open", "AIN16M02_1 Sensor 10 High", "AIN16M02_1 Sensor 10 Low", _
         "AIN16M02_1 Sensor K1 Open", "AIN16M02_1 Sensor K1 High", "AIN16M02_1 Sensor K1 Low", _
         "AIN16M02_1 Sensor K2 Open", "AIN16M02_1 Sensor K2 High", "AIN16M02_1 Sensor K2 Low", "AIN16M02_2 Comm Fail", _
         "AIN16M02_2 Sensor 1 Open", "AIN16M02_2 Sensor 1 High", "AIN16M02_2 Sensor 1 Low", "AIN16M02_2 Sensor 2 Open", _
         "AIN16M02_2 Sensor 2 High", "AIN16M02_2 Sensor 2 Low", "AIN16M02_2 Sensor 3 Open", "AIN16M02_2 Sensor 3 High", _
         "AIN16M02_2 Sensor 3 Low", "AIN16M02_2 Sensor 4 Open", "AIN16M02_2 Sensor 4 High", "AIN16M02_2 Sensor 4 Low", _
         "AIN16M02_2 Sensor 5 Open", "AIN16M02_2 Sensor 5 High", "AIN16M02_2 Sensor 5 Low", "AIN16M02_2 Sensor 6 Open", _
         "AIN16M02_2 Sensor 6 High", "AIN16M02_2 Sensor 6 Low", "AIN16M02_2 Sensor 7 Open", "AIN16M02_2 Sensor 7 High", _
         "AIN16M02_2 Sensor 7 Low", "AIN16M02_2 Sensor 8 Open", "AIN16M02_2 Sensor 8 High", "AIN16M02_2 Sensor 8 Low", _
         "AIN16M02_2 Sensor 9 Open", "AIN16M02_2 Sensor 9 High", "AIN16M02_2 Sensor 9 Low", _
         "AIN16M02_2 Sensor 10 Open", "AIN16M02_2 Sensor 10 High", "AIN16M02_2 Sensor 10 Low", _
         "AIN16M02_2 Sensor K1 Open", "AIN16M02_2 Sensor K1 High", "AIN16M02_2 Sensor K1 Low", _
         "AIN16M02_2 Sensor K2 Open", "AIN16M02_2 Sensor K2 High", "AIN16M02_2 Sensor K2 Low", "BAC150CAN Comm Fail", _
         "Reserved 40", "Reserved 41", "Reserved 42", "Reserved 43", "Reserved 44"}
        ' Eighty-eight messages, 0 to 87. Entries 25 and 26 are fragments, 修改 and a clause
        ' starting with 的, rather than whole sentences.
        info_Text_C = New String() _
        {"通讯失败！", "读取数据失败！", "写入数据失败！", "文件类型错误！", "打开文件时出错", "提示", "警告", "错误！", "读取配置完成", "模块配置写入完成", "未连接", "已连接", _
         "清除历史记录提示", "字符不存在，请选用其它字符", "误差太大，不能写入", "警告报警", "停机报警", "跳闸报警", "关于", "同样的设置已经存在输入口", "确认将配置写入模块，非专业人员请勿操作", _
         "清除历史记录失败！", "清除历史记录成功！", "读取配置数据错误！", "初始化配置文件不存在，请与厂家联系", "修改", "的默认配置后再重新起动", "初始化错误！", "保存", "文件保存成功！", _
         "文件不存在", "缺少字库文件，请与厂家联系", "保存历史记录成功！", "没有要保存的内容", "新建", "密码输入不一致", "密码错误或无权操作", "跳闸不停机", "字库不正确，请与厂家联系", _
         "确定要取消", "读历史记录成功！", "读历史记录失败！", "开停机事件", "停机报警事件", "跳闸停机报警", "网络检测失败！", "跳闸不停机报警", "输入显示内容", "输入站点信息", "退出", _
         "输入传感器名称", "是否打开此应用程序", "打印完毕", "打印发生错误！", "用户自定标签中存在以下新的字符，您可以通过USB连接后写入，或者您选择其它字符代替", "输入维护报警显示字符串", _
         "输出口备注显示字符串", "请选择正确的控制器型号", "传感器公共端是否已接地", "文件错误请与厂家联系", "该型号控制器的测试软件尚未上传", "网络连接超时", "输入显示内容9560", "跳闸报警2", _
         "模块状态事件", "输入控制器描述", "确定删除该曲线吗", "请输入曲线名称", "该点的坐标不能小于前一个坐标点", "确定删除吗", "只能通过USB连接后写入", "通讯已连接是否读取配置", _
         "只能放置半行", "确定这样操作", "恢复成功！", "检验失败！", "请选择打印机", "最多选择3项", "是否恢复字库", "是否恢复到标准字库", "单位", "已取消", _
         "同样的设置已经存在DIN16，1输入口", "同样的设置已经存在DIN16，2输入口", "没有权限", "密码锁定", "修改初始密码", "密码修改不成功！"}
        ' Traditional-script messages, in the same 88 positions; entry 85, for example, is 密碼鎖定.
        info_Text_TW = New String() _
        {"通訊失敗！", "讀取數據失敗！", "寫入數據失敗！", "文件類型錯誤！", "打開文件時出錯", "提示", "警告", "錯誤！", "讀取配置完成", "模塊配置寫入完成", "未連接", "已連接", _
         "清除歷史記錄提示", "字符不存在，請選用其它字符", "誤差太大，不能寫入", "警告報警", "停機報警", "跳閘報警", "關於", "同樣的設置已經存在輸入口", "確認將配置寫入模塊，非專業人員請勿操作", _
         "清除歷史記錄失敗！", "清除歷史記錄成功！", "讀取配置數據錯誤！", "初始化配置文件不存在，請與廠家聯繫", "修改", "的默認配置後再重新起動", "初始化錯誤！", "保存", "文件保存成功！", _
         "文件不存在", "缺少字庫文件，請與廠家聯繫", "保存歷史記錄成功！", "沒有要保存的內容", "新建", "密碼輸入不一致", "密碼錯誤或無權操作", "跳閘不停機", "字庫不正確，請與廠家聯繫", _
         "確定要取消", "讀歷史記錄成功！", "讀歷史記錄失敗！", "開停機事件", "停機報警事件", "跳閘停機報警", "網絡檢測失敗！", "跳閘不停機報警", "輸入顯示內容", "輸入站點信息", "退出", _
         "輸入傳感器名稱", "是否打開此應用程序", "打印完畢", "打印發生錯誤！", "用戶自定標籤中存在以下新的字符，您可以通過USB連接後寫入，或者您選擇其它字符代替", "輸入維護報警顯示字符串", _
         "輸出口備註顯示字符串", "請選擇正確的控制器型號", "傳感器公共端是否已接地", "文件錯誤請與廠家聯繫", "該型號控制器的測試軟件尚未上傳", "網絡連接超時", "輸入顯示內容9560", "跳閘報警2", _
         "模塊狀態事件", "輸入控制器描述", "確定刪除該曲線嗎", "請輸入曲線名稱", "該點的座標不能小於前一個座標點", "確定刪除嗎", "只能通過USB連接後寫入", "通訊已連接是否讀取配置", _
         "只能放置半行", "確定這樣操作", "恢復成功！", "檢驗失敗！", "請選擇打印機", "最多選擇3項", "是否恢復字庫", "是否恢復到標準字庫", "單位", "已取消", _
         "同樣的設置已經存在DIN16，1輸入口", "同樣的設置已經存在DIN16，2輸入口", "沒有權限", "密碼鎖定", "修改初始密碼", "密碼修改不成功！"}
        ' English messages. Some texts repeat where the Chinese ones differ: 47 and 62 both read
        ' Enter display text, and 17 and 63 both read Trip alarm, so a reverse lookup by English
        ' text is ambiguous. Entries 19, 82 and 83 end with a space and entry 26 starts with one,
        ' so text joined to them stays separated.
        info_Text_E = New String() _
        {"Communication failed!", "Failed to read data!", "Failed to write data!", "Wrong file type!", _
         "Error opening the file!", "Prompt", "Warning", "Error", "Configuration read.", _
         "Configuration written to the module.", "Not connected", "Connected", "Clear the history records?", _
         "Character not available, please choose another.", "Error too large, cannot write!", "Warning alarm", _
         "Shutdown alarm", "Trip alarm", "About", "The same setting already exists on input ", _
         "Write the configuration to the module? (Professionals only)", "Failed to clear the history!", _
         "History cleared.", "Error reading the configuration data!", _
         "Initial configuration file missing, please contact the manufacturer.", "Modify", _
         " default configuration, then restart", "Initialization error", "Save", "File saved.", "File does not exist!", _
         "Font file missing, please contact the manufacturer.", "History saved.", "Nothing to save.", "New", _
         "Passwords do not match!", "Wrong password or no permission!", "Trip without stop", _
         "Font library incorrect, please contact the manufacturer.", "Cancel?", "History read.", _
         "Failed to read the history!", "Start/stop event", "Shutdown alarm event", "Trip and stop alarm", _
         "Network check failed!", "Trip without stop alarm", "Enter display text", "Enter site information", _
         "Exit the program?", "Enter sensor name", "Open this application?", "Printing finished!", "Printing error!", _
         "The custom labels hold new characters; write them over USB or choose other characters.", _
         "Enter maintenance alarm text", "Enter output remark", "Please choose the right controller model.", _
         "Is the sensor common grounded?", "File error, please contact the manufacturer.", _
         "The test software for this model is not available yet.", "Network connection timed out!", _
         "Enter display text", "Trip alarm", "Module status event", "Enter controller description", _
         "Delete this curve?", "Please enter the curve name", "This point may not be below the previous one!", _
         "Delete?", "Can only be written over USB.", "Connected. Read the configuration?", "Only half a line fits.", _
         "Go ahead?", "Restored.", "Check failed!", "Please choose a printer.", "Choose at most 3 items.", _
         "Restore the font library?", "Restore the standard font library?", "Unit", "Cancelled", _
         "The same setting already exists on DIN16-1 input ", "The same setting already exists on DIN16-2 input ", _
         "No permission!", "Password locked, try again later.", "Change the initial password", "Password not changed!"}
        ' Two phase orders: 0 is ABC and 1 is ACB. The texts are letters only, so they read the
        ' same in every language.
        XiangXuSelect_C = New String() _
        {"ABC", "ACB"}
        ' Sixteen texts in which entry n holds the number n + 1 as a string, so entry 0 is "1" and
        ' entry 15 is "16".
        LieBiao_C = New String() _
        {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16"}
    End Sub
End Module
