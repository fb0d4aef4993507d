''' <summary>
''' Texts of the HGM9xxx family in the three languages: _C simplified Chinese, _TW traditional
''' Chinese, _E English. Each table is indexed by the code the controller stores, and the three
''' tables of a set keep the same length and order.
''' </summary>
Module ParaSet

    ''' <summary>
    ''' Messages shown through Common.Info, which picks the table by InitValue(1).
    ''' </summary>
    Public Enum info_Text
        提示
        文件类型错误
        退出
        打印完毕
        打印发生错误
        字库不正确_请与厂家联系
        没有权限_请以管理员身份运行
        输入显示内容
    End Enum

    ''' <summary>
    ''' Position k holds the text for info_Text member k, so a new message needs an enum member and
    ''' an entry at the same place in all three tables; for example, 退出 is member 2 and picks the
    ''' exit question.
    ''' </summary>
    Public info_Text_C() As String = {"提示", "文件类型错误！", "确定要退出吗？", "打印完毕！", "打印发生错误！", "字库不正确，请与厂家联系！", "没有权限，请以管理员身份运行！", "请输入显示内容！"}
    Public info_Text_TW() As String = {"提示", "文件類型錯誤！", "確定要退出嗎？", "打印完畢！", "打印發生錯誤！", "字庫不正確，請與廠家聯繫！", "沒有權限，請以管理員身份運行！", "請輸入顯示內容！"}
    ''' <summary>
    ''' A missing entry here would let an index that works in the Chinese tables fail only when
    ''' English is the chosen language.
    ''' </summary>
    Public info_Text_E() As String = {"Prompt", "Wrong file type!", "Exit the program?", "Printing finished!", "An error occurred while printing!", "Wrong font library, please contact the manufacturer!", "No permission, please run as administrator!", "Please enter the display text!"}

    '报警动作
    Public Action_C() As String = {"无动作", "警告", "报警停机", "跳闸停机", "跳闸"}
    ''' <summary>
    ''' Five codes, 0 to 4, and the simplified, traditional and English tables keep the same order.
    ''' </summary>
    Public Action_TW() As String = {"無動作", "警告", "報警停機", "跳閘停機", "跳閘"}
    Public Action_E() As String = {"None", "Warning", "Shutdown", "Trip and Stop", "Trip"}

    ''' <summary>
    ''' Same texts as the first three Action entries, so codes 0 to 2 read the same in both sets.
    ''' </summary>
    Public AlarmAction_C() As String = {"无动作", "警告", "报警停机"}
    Public AlarmAction_TW() As String = {"無動作", "警告", "報警停機"}
    Public AlarmAction_E() As String = {"None", "Warning", "Shutdown"}

    '交流系统
    Public MainsType_C() As String = {"三相四线", "三相三线", "两相三线", "单相两线"}
    Public MainsType_TW() As String = {"三相四線", "三相三線", "兩相三線", "單相兩線"}
    ''' <summary>
    ''' Short English forms give phases and wires, so code 0 is three-phase four-wire and code 3 is
    ''' single-phase two-wire.
    ''' </summary>
    Public MainsType_E() As String = {"3P4W", "3P3W", "2P3W", "1P2W"}

    '市电状态
    Public MainState_C() As String = {"市电正常", "市电异常延时", "市电异常", "市电正常延时", "市电合闸延时", "市电分闸延时"}
    ''' <summary>
    ''' Six codes, 0 to 5, in the same order as the simplified table.
    ''' </summary>
    Public MainState_TW() As String = {"市電正常", "市電異常延時", "市電異常", "市電正常延時", "市電合閘延時", "市電分閘延時"}
    Public MainState_E() As String = {"Mains Normal", "Mains Abnormal Delay", "Mains Abnormal", "Mains Normal Delay", "Mains Close Delay", "Mains Open Delay"}

    '远程开机状态
    Public RemoteStartState_C() As String = {"等待", "远程开机延时", "远程停机延时", "远程开机"}
    Public RemoteStartState_TW() As String = {"等待", "遠程開機延時", "遠程停機延時", "遠程開機"}
    Public RemoteStartState_E() As String = {"Waiting", "Remote Start Delay", "Remote Stop Delay", "Remote Start"}

    '发动机状态
    Public EngState_C() As String = {"待机", "开机延时", "起动", "起动间隔", "预供油", "预热", "安全运行", "开机怠速", "高速暖机", "等待带载", "正常运行", "高速散热", "停机怠速", "得电停机", "等待停稳"}
    ''' <summary>
    ''' Fifteen states, codes 0 to 14, and every language table must keep this order for a code to
    ''' name the same state.
    ''' </summary>
    Public EngState_TW() As String = {"待機", "開機延時", "起動", "起動間隔", "預供油", "預熱", "安全運行", "開機怠速", "高速暖機", "等待帶載", "正常運行", "高速散熱", "停機怠速", "得電停機", "等待停穩"}
    Public EngState_E() As String = {"Standby", "Start Delay", "Crank", "Crank Rest", "Pre-lubricate", "Preheat", "Safety On", "Start Idle", "Warming Up", "Wait for Load", "Normal Running", "Cooling", "Stop Idle", "ETS Hold", "Wait for Stop"}

    ''' <summary>
    ''' Index 0 is Sunday and index 6 is Saturday.
    ''' </summary>
    Public Week_C() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    ''' <summary>
    ''' Identical to the simplified table because these day names are written the same in both
    ''' scripts.
    ''' </summary>
    Public Week_TW() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    Public Week_E() As String = {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"}

    '上电模式
    Public ShangDianModule_C() As String = {"停机模式", "手动模式", "自动模式"}
    Public ShangDianModule_TW() As String = {"停機模式", "手動模式", "自動模式"}
    ''' <summary>
    ''' Code 0 is stop mode, 1 is manual and 2 is auto.
    ''' </summary>
    Public ShangDianModule_E() As String = {"Stop Mode", "Manual Mode", "Auto Mode"}

    Public OutputAv_C() As String = {"常开输出", "常闭输出"}
    Public OutputAv_TW() As String = {"常開輸出", "常閉輸出"}
    Public OutputAv_E() As String = {"Normally Open", "Normally Closed"}

    ''' <summary>
    ''' "English" is left untranslated in every table, so that entry reads the same whichever
    ''' language is chosen.
    ''' </summary>
    Public Language_C() As String = {"简体中文", "English", "其它"}
    Public Language_TW() As String = {"簡體中文", "English", "其它"}
    Public Language_E() As String = {"Simplified Chinese", "English", "Others"}

    '输入有效范围
    Public InputRanage_C() As String = {"从安全运行开始", "从起动开始", "一直", "从不"}
    Public InputRanage_TW() As String = {"從安全運行開始", "從起動開始", "一直", "從不"}
    Public InputRanage_E() As String = {"From Safety On", "From Crank", "Always", "Never"}

    Public InputAv_C() As String = {"闭合有效", "断开有效"}
    ''' <summary>
    ''' Code 0 activates on close and 1 activates on open.
    ''' </summary>
    Public InputAv_TW() As String = {"閉合有效", "斷開有效"}
    Public InputAv_E() As String = {"Close to Activate", "Open to Activate"}

    Public Cycle_C() As String = {"每月", "每周"}
    Public Cycle_TW() As String = {"每月", "每週"}
    Public Cycle_E() As String = {"Monthly", "Weekly"}

    ''' <summary>
    ''' Code 0 disables and 1 enables, and the DaiZai tables below keep the same 0 and 1 order.
    ''' </summary>
    Public Av_C() As String = {"不使能", "使能"}
    Public Av_TW() As String = {"不使能", "使能"}
    Public Av_E() As String = {"Disable", "Enable"}

    Public DaiZai_C() As String = {"不带载", "带载"}
    Public DaiZai_TW() As String = {"不帶載", "帶載"}
    Public DaiZai_E() As String = {"Off Load", "On Load"}

    ''' <summary>
    ''' One table serves every language because the rates read the same everywhere, with codes 0 to
    ''' 2.
    ''' </summary>
    Public MSCBaudRate() As String = {"250kbps", "500kbps", "1Mbps"}

End Module
