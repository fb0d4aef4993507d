''' <summary>
''' Texts of the HPM6 pages in the three languages: _C simplified Chinese, _TW traditional Chinese,
''' _E English. Each option table is indexed by the code the controller stores, so its length is the
''' range of that code; the three tables of a set keep the same length and order.
''' </summary>
Module ParaSet_HPM6

    ''' <summary>Messages shown through Common_HPM6.Info.</summary>
    Public Enum info_Text
        提示 = 0
        警告
        错误
        保存
        通讯失败
        写入数据失败
        读取配置完成
        模块配置写入完成
        文件保存成功
        确定删除吗
        密码锁定
        密码错误或无权操作
        没有权限
        权限不足有部分配置无权写入
        读历史记录成功
        读历史记录失败
        清除历史记录成功
        清除历史记录失败
        恢复成功
        输入显示内容
        PLC读取失败
        PLC节点数量超限
    End Enum

    Public info_Text_C() As String = {"提示", "警告", "错误", "保存", "通讯失败！", "写入数据失败！", "读取配置完成！", "模块配置写入完成！", "文件保存成功！", "确定删除吗？", "密码错误次数过多，已锁定！", "密码错误或无权操作！", "没有权限！", "权限不足，有部分配置无权写入！", "读历史记录成功！", "读历史记录失败！", "清除历史记录成功！", "清除历史记录失败！", "恢复成功！", "输入显示内容", "PLC读取失败！", "PLC节点数量超过1600！"}
    Public info_Text_TW() As String = {"提示", "警告", "錯誤", "保存", "通訊失敗！", "寫入數據失敗！", "讀取配置完成！", "模塊配置寫入完成！", "文件保存成功！", "確定刪除嗎？", "密碼錯誤次數過多，已鎖定！", "密碼錯誤或無權操作！", "沒有權限！", "權限不足，有部分配置無權寫入！", "讀歷史記錄成功！", "讀歷史記錄失敗！", "清除歷史記錄成功！", "清除歷史記錄失敗！", "恢復成功！", "輸入顯示內容", "PLC讀取失敗！", "PLC節點數量超過1600！"}
    Public info_Text_E() As String = {"Prompt", "Warning", "Error", "Save", "Communication failed!", "Writing data failed!", "Reading the configuration finished!", "The module configuration is written!", "File saved!", "Delete it?", "Too many wrong passwords, locked!", "Wrong password or no permission!", "No permission!", "Some settings were not written: no permission!", "Log read!", "Reading the log failed!", "Log cleared!", "Clearing the log failed!", "Restored!", "Input display text", "Reading the PLC failed!", "More than 1600 PLC nodes!"}

    '交流系统
    Public MainsType_C() As String = {"三相四线", "三相三线", "两相三线", "单相两线"}
    Public MainsType_TW() As String = {"三相四線", "三相三線", "兩相三線", "單相兩線"}
    Public MainsType_E() As String = {"3P4W", "3P3W", "2P3W", "1P2W"}

    '报警动作（低字节），顺序同状态字第9~15位的报警类型
    Public ActionAlarm_C() As String = {"跳闸停机", "跳闸", "安全跳闸停机", "安全跳闸", "闭锁", "警告", "指示", "无动作"}
    Public ActionAlarm_TW() As String = {"跳閘停機", "跳閘", "安全跳閘停機", "安全跳閘", "閉鎖", "警告", "指示", "無動作"}
    Public ActionAlarm_E() As String = {"Trip and Stop", "Trip", "Safety Trip and Stop", "Safety Trip", "Block", "Warning", "Indication", "None"}

    ''' <summary>
    ''' Alarm range (high byte). The initial values (Initvalue_HPM6: 1537 = range 6, action 1) use
    ''' codes up to 6; codes past the four named ones show their number.
    ''' </summary>
    Public ActionAlarmRange_C() As String = {"从安全运行开始", "从起动开始", "一直", "从不", "范围4", "范围5", "范围6"}
    Public ActionAlarmRange_TW() As String = {"從安全運行開始", "從起動開始", "一直", "從不", "範圍4", "範圍5", "範圍6"}
    Public ActionAlarmRange_E() As String = {"From Safety On", "From Crank", "Always", "Never", "Range 4", "Range 5", "Range 6"}

    '相序（各语言相同）
    Public XiangXuSelect_C() As String = {"ABC", "ACB"}

    '登录用户：操作员、技术员、工程师（ReadConfigPW 的下拉框顺序）
    Public User_C() As String = {"操作员", "技术员", "工程师"}
    Public User_TW() As String = {"操作員", "技術員", "工程師"}
    Public User_E() As String = {"Operator", "Technician", "Engineer"}

    '功能函数：功能（000~499 的标签）、输入有效、动作
    Public Input_C() As Object = Def_XY_HGM9420N_Str_C
    Public Input_TW() As Object = Def_XY_HGM9420N_Str_TW
    Public Input_E() As Object = Def_XY_HGM9420N_Str_E
    Public InputAv_C() As String = {"闭合有效", "断开有效"}
    Public InputAv_TW() As String = {"閉合有效", "斷開有效"}
    Public InputAv_E() As String = {"Close to Activate", "Open to Activate"}

    ''' <summary>Condition sources below 500: the labels of addresses 000 to 499.</summary>
    Public OutputAlarm_C() As Object = Def_XY_HGM9420N_Str_C
    Public OutputAlarm_TW() As Object = Def_XY_HGM9420N_Str_TW
    Public OutputAlarm_E() As Object = Def_XY_HGM9420N_Str_E
    ''' <summary>Condition sources from 500 on: the outputs of the 20 PLC functions.</summary>
    Public Output_C() As String = Enumerable.Range(1, 20).Select(Function(i) "功能函数" & i).ToArray()
    Public Output_TW() As String = Enumerable.Range(1, 20).Select(Function(i) "功能函數" & i).ToArray()
    Public Output_E() As String = Enumerable.Range(1, 20).Select(Function(i) "Function " & i).ToArray()

    '断路器状态、系统状态（仪表条件的数值说明）
    Public GB1State_C() As String = {"分闸", "合闸"}
    Public GB1State_TW() As String = {"分閘", "合閘"}
    Public GB1State_E() As String = {"Open", "Closed"}
    Public SystemState_C() As String = {"待机", "运行", "报警"}
    Public SystemState_TW() As String = {"待機", "運行", "報警"}
    Public SystemState_E() As String = {"Standby", "Running", "Alarm"}

    '记录事件：报警记录的代码为 Def_XY 标签的地址+1
    Public AlarmStr_C() As Object = Def_XY_HGM9420N_Str_C
    Public AlarmStr_TW() As Object = Def_XY_HGM9420N_Str_TW
    Public AlarmStr_E() As Object = Def_XY_HGM9420N_Str_E
End Module
