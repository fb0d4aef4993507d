' Rebuilds the main form's navigation tree for two controller families, choosing which
' configuration, monitoring and calibration pages appear. Each method clears TreeView1 and refills
' it in one of three label sets picked by InitValue(1). InitValue(0) decides whether the mains
' pages exist, and the form fields PNodeIndex and ChildIndex decide whether a second calibration
' page is added. Roots carry no key and are reached by position 0, 1 and 2. Configuration children
' are added with keys so later blocks in the same branch can find them by name and attach
' sub-pages.
Imports System.IO.Ports
Imports System.Threading
Imports NorleNix.MySetting

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    '配置模块树
    Public Sub HGM9000_9300MPU()

        ' InitValue(1) picks the label set: 0 builds simplified Chinese text, 2 traditional
        ' Chinese and 1 English, and the three branches build the same shape of tree. Any other
        ' value skips every branch, so the existing nodes stay as they were and only EndUpdate at
        ' the end runs.
        If InitValue(1) = 0 Then

            '清空树结点，重新初始化
            Me.TreeView1.Nodes.Clear()

            '初始化树
            Me.TreeView1.BeginUpdate()

            ' The configuration root is added first so it lands at index 0, which every Nodes(0)
            ' below relies on; Nodes.Clear above guarantees the collection was empty beforehand.
            Me.TreeView1.Nodes.Add("模块配置")

            With TreeView1.Nodes(0).Nodes

                ' Children are added with the key first and the displayed text second;
                ' Nodes("...") lookups below match the key, so the label can change freely but the
                ' key cannot without changing the lookup too.
                .Add("Module", "模块设置")

                ' The mains page exists only when InitValue(0) equals this model string exactly,
                ' including case and the bracketed suffix. When present it sits at index 1 and
                ' pushes Timer from index 1 to 2 and every later sibling down by one, which
                ' matters to anything that addresses these children by position rather than key.
                If InitValue(0) = "HGM9320MPU(CAN)" Then
                    .Add("Mains", "市电设置")
                End If

                .Add("Timer", "定时器设置")
                .Add("Engine", "发动机设置")
                .Add("Gen", "发电机设置")
                .Add("Load", "负载设置")
                .Add("Switch", "开关设置")
                .Add("Sensor", "模拟传感器设置")
                .Add("Input", "开关量输入口设置")
                .Add("Output", "继电器输出口设置")
                .Add("Scheduled Run", "定时开机设置")
                .Add("Scheduled Not Run", "定时不开机设置")
                .Add("Maintenance", "维护设置")
                .Add("GSM", "GSM设置")
                .Add("Alternative", "选择性配置")
                ' Expansion, the two AIN24 entries, AIN8 and PLC appear only in this method's
                ' tree, giving 19 configuration children, or 20 with Mains.
                .Add("Expansion", "扩展模块")
                .Add("AIN24_1", "扩展AIN24模块1")
                .Add("AIN24_2", "扩展AIN24模块2")
                .Add("AIN8", "扩展AIN8模块")
                ' PLC receives no sub-pages below and stays a leaf under the configuration root.
                .Add("PLC", "PLC")

            End With

            ' Repeats the model test used for the Add above: if the Mains node was not created,
            ' Nodes("Mains") yields Nothing and reading .Nodes on it throws a
            ' NullReferenceException, so the two conditions must stay identical.
            If InitValue(0) = "HGM9320MPU(CAN)" Then
                With TreeView1.Nodes(0).Nodes("Mains").Nodes
                    .Add("市电选项")
                    .Add("市电电压")
                    .Add("市电频率")
                End With
            End If


            ' Sub-pages are added by text only, with no key, so only their index or text
            ' identifies them; Engine gets three, in the order options, battery voltage, speed.
            With TreeView1.Nodes(0).Nodes("Engine").Nodes
                .Add("发动机选项")
                .Add("发动机电池电压")
                .Add("转速设置")
            End With

            With TreeView1.Nodes(0).Nodes("Gen").Nodes
                .Add("发电机选项")
                .Add("发电机电压")
                .Add("发电机频率")
            End With

            ' Five sensor pages in this family: three fixed sensors at indices 0 to 2, then the
            ' two programmable ones at indices 3 and 4.
            With TreeView1.Nodes(0).Nodes("Sensor").Nodes
                .Add("温度传感器")
                .Add("压力传感器")
                .Add("燃油位传感器")
                .Add("可编程传感器1")
                .Add("可编程传感器2")
            End With

            ' Ten children: index 0 is the relay output page itself, indices 1 to 6 the six
            ' user-defined periods, and 7 to 9 the combined pairs 1-2, 3-4 and 5-6.
            With TreeView1.Nodes(0).Nodes("Output").Nodes
                .Add("继电器输出口设置")
                .Add("自定义时间段输出1")
                .Add("自定义时间段输出2")
                .Add("自定义时间段输出3")
                .Add("自定义时间段输出4")
                .Add("自定义时间段输出5")
                .Add("自定义时间段输出6")
                .Add("自定义组合输出1-2")
                .Add("自定义组合输出3-4")
                .Add("自定义组合输出5-6")
            End With

            With TreeView1.Nodes(0).Nodes("Alternative").Nodes
                .Add("配置1")
                .Add("配置2")
                .Add("配置3")
            End With

            ' Three expansion pages: inputs 1-8, inputs 9-16, then all sixteen outputs on one
            ' page.
            With TreeView1.Nodes(0).Nodes("Expansion").Nodes
                .Add("扩展输入口1-8")
                .Add("扩展输入口9-16")
                .Add("扩展输出口1-16")
            End With

            ' Both AIN24 parents receive an identical list, a basic-settings page followed by
            ' programmable sensors 15 through 24, eleven children in all; only the parent key
            ' AIN24_1 or AIN24_2 tells them apart.
            With TreeView1.Nodes(0).Nodes("AIN24_1").Nodes
                .Add("基本设置")
                .Add("可编程传感器15")
                .Add("可编程传感器16")
                .Add("可编程传感器17")
                .Add("可编程传感器18")
                .Add("可编程传感器19")
                .Add("可编程传感器20")
                .Add("可编程传感器21")
                .Add("可编程传感器22")
                .Add("可编程传感器23")
                .Add("可编程传感器24")
            End With

            With TreeView1.Nodes(0).Nodes("AIN24_2").Nodes
                .Add("基本设置")
                .Add("可编程传感器15")
                .Add("可编程传感器16")
                .Add("可编程传感器17")
                .Add("可编程传感器18")
                .Add("可编程传感器19")
                .Add("可编程传感器20")
                .Add("可编程传感器21")
                .Add("可编程传感器22")
                .Add("可编程传感器23")
                .Add("可编程传感器24")
            End With

            ' AIN8 has eight sensor pages numbered 1 to 8 and, unlike the AIN24 parents, no
            ' basic-settings page, so its first sensor is at index 0.
            With TreeView1.Nodes(0).Nodes("AIN8").Nodes
                .Add("可编程传感器1")
                .Add("可编程传感器2")
                .Add("可编程传感器3")
                .Add("可编程传感器4")
                .Add("可编程传感器5")
                .Add("可编程传感器6")
                .Add("可编程传感器7")
                .Add("可编程传感器8")
            End With

            ' Second root, index 1, with seven monitoring pages; having no key, it is reached
            ' through Nodes(1), which holds only because exactly one root was added before it.
            Me.TreeView1.Nodes.Add("模块监控")
            With TreeView1.Nodes(1).Nodes
                .Add("远程控制")
                .Add("发电机组状态")
                .Add("数据显示1")
                .Add("数据显示2")
                .Add("扩展AIN24模块")
                .Add("扩展AIN8模块")
                .Add("历史记录及模块信息")
            End With

            ' Third root, index 2; its date/time page is always added first.
            Me.TreeView1.Nodes.Add("模块校准")
            Me.TreeView1.Nodes(2).Nodes.Add("日期/时间及累计数据")
            ' The second calibration page depends on the current PNodeIndex and ChildIndex, which
            ' this method reads but never sets. With PNodeIndex 2 and ChildIndex 1 the root ends
            ' with two children, the new one at index 1, the same position those values name; with
            ' ChildIndex 0 it has only the one child at index 0.
            If PNodeIndex = 2 And ChildIndex = 1 Then
                Me.TreeView1.Nodes(2).Nodes.Add("数据校准")
            End If

        ElseIf InitValue(1) = 2 Then
            '清空树结点，重新初始化
            Me.TreeView1.Nodes.Clear()

            '初始化树
            Me.TreeView1.BeginUpdate()

            ' Same layout as the branch above with traditional Chinese labels; the keys are
            ' identical, so every lookup by key works the same way in both Chinese branches.
            Me.TreeView1.Nodes.Add("模塊配置")

            With TreeView1.Nodes(0).Nodes
                .Add("Module", "模塊設置")
                ' Same exact-match model test as the simplified branch; it and the test guarding
                ' the Mains lookup below must agree.
                If InitValue(0) = "HGM9320MPU(CAN)" Then
                    .Add("Mains", "市電設置")
                End If
                .Add("Timer", "定時器設置")
                .Add("Engine", "發動機設置")
                .Add("Gen", "發電機設置")
                .Add("Load", "負載設置")
                .Add("Switch", "開關設置")
                .Add("Sensor", "模擬傳感器設置")
                .Add("Input", "開關量輸入口設置")
                .Add("Output", "繼電器輸出口設置")
                .Add("Scheduled Run", "定時開機設置")
                .Add("Scheduled Not Run", "定時不開機設置")
                .Add("Maintenance", "維護設置")
                .Add("GSM", "GSM設置")
                .Add("Alternative", "選擇性配置")
                .Add("Expansion", "擴展模塊")
                .Add("AIN24_1", "擴展AIN24模塊1")
                .Add("AIN24_2", "擴展AIN24模塊2")
                .Add("AIN8", "擴展AIN8模塊")
                .Add("PLC", "PLC")
            End With

            ' Guarded for the same reason as in the first branch: without the Mains node this
            ' lookup returns Nothing.
            If InitValue(0) = "HGM9320MPU(CAN)" Then
                With TreeView1.Nodes(0).Nodes("Mains").Nodes
                    .Add("市電選項")
                    .Add("市電電壓")
                    .Add("市電頻率")
                End With
            End If


            With TreeView1.Nodes(0).Nodes("Engine").Nodes
                .Add("發動機選項")
                .Add("發動機電池電壓")
                .Add("轉速設置")
            End With

            With TreeView1.Nodes(0).Nodes("Gen").Nodes
                .Add("發電機選項")
                .Add("發電機電壓")
                .Add("發電機頻率")
            End With

            With TreeView1.Nodes(0).Nodes("Sensor").Nodes
                .Add("溫度傳感器")
                .Add("壓力傳感器")
                .Add("燃油位傳感器")
                .Add("可編程傳感器1")
                .Add("可編程傳感器2")
            End With

            With TreeView1.Nodes(0).Nodes("Output").Nodes
                .Add("繼電器輸出口設置")
                .Add("自定義時間段輸出1")
                .Add("自定義時間段輸出2")
                .Add("自定義時間段輸出3")
                .Add("自定義時間段輸出4")
                .Add("自定義時間段輸出5")
                .Add("自定義時間段輸出6")
                .Add("自定義組合輸出1-2")
                .Add("自定義組合輸出3-4")
                .Add("自定義組合輸出5-6")
            End With

            With TreeView1.Nodes(0).Nodes("Alternative").Nodes
                .Add("配置1")
                .Add("配置2")
                .Add("配置3")
            End With

            With TreeView1.Nodes(0).Nodes("Expansion").Nodes
                .Add("擴展輸入口1-8")
                .Add("擴展輸入口9-16")
                .Add("擴展輸出口1-16")
            End With

            ' As in the first branch, both AIN24 parents get the same eleven pages and differ only
            ' by key.
            With TreeView1.Nodes(0).Nodes("AIN24_1").Nodes
                .Add("基本設置")
                .Add("可編程傳感器15")
                .Add("可編程傳感器16")
                .Add("可編程傳感器17")
                .Add("可編程傳感器18")
                .Add("可編程傳感器19")
                .Add("可編程傳感器20")
                .Add("可編程傳感器21")
                .Add("可編程傳感器22")
                .Add("可編程傳感器23")
                .Add("可編程傳感器24")
            End With

            With TreeView1.Nodes(0).Nodes("AIN24_2").Nodes
                .Add("基本設置")
                .Add("可編程傳感器15")
                .Add("可編程傳感器16")
                .Add("可編程傳感器17")
                .Add("可編程傳感器18")
                .Add("可編程傳感器19")
                .Add("可編程傳感器20")
                .Add("可編程傳感器21")
                .Add("可編程傳感器22")
                .Add("可編程傳感器23")
                .Add("可編程傳感器24")
            End With

            With TreeView1.Nodes(0).Nodes("AIN8").Nodes
                .Add("可編程傳感器1")
                .Add("可編程傳感器2")
                .Add("可編程傳感器3")
                .Add("可編程傳感器4")
                .Add("可編程傳感器5")
                .Add("可編程傳感器6")
                .Add("可編程傳感器7")
                .Add("可編程傳感器8")
            End With

            ' Monitoring root at index 1 with the same seven pages in the same order as the
            ' simplified branch, so positions match in either Chinese text.
            Me.TreeView1.Nodes.Add("模塊監控")
            With TreeView1.Nodes(1).Nodes
                .Add("遠程控制")
                .Add("發電機組狀態")
                .Add("數據顯示1")
                .Add("數據顯示2")
                .Add("擴展AIN24模塊")
                .Add("擴展AIN8模塊")
                .Add("歷史記錄及模塊信息")
            End With

            Me.TreeView1.Nodes.Add("模塊校準")
            Me.TreeView1.Nodes(2).Nodes.Add("日期/時間及累計數據")
            ' Same calibration rule as the first branch; VB's And evaluates both comparisons,
            ' which changes nothing here since neither has side effects.
            If PNodeIndex = 2 And ChildIndex = 1 Then
                Me.TreeView1.Nodes(2).Nodes.Add("數據校準")
            End If
        ElseIf InitValue(1) = 1 Then

            '清空树结点，重新初始化
            Me.TreeView1.Nodes.Clear()

            ' The root text here is "Module", which is also the key of its first child; they do
            ' not collide because the root is reached by index and the child by key inside
            ' Nodes(0).Nodes.
            Me.TreeView1.Nodes.Add("Module")

            With TreeView1.Nodes(0).Nodes

                .Add("Module", "Module Settings")
                If InitValue(0) = "HGM9320MPU(CAN)" Then
                    .Add("Mains", "Mains")
                End If
                .Add("Timer", "Timers")
                .Add("Engine", "Engine")
                .Add("Gen", "Generator")
                .Add("Load", "Load")
                .Add("Switch", "Switch")
                .Add("Sensor", "Sensor")
                .Add("Input", "Digital Inputs")
                .Add("Output", "Relay Outputs")
                .Add("Scheduled Run", "Scheduled Run")
                .Add("Scheduled Not Run", "Scheduled Not Run")
                .Add("Maintenance", "Maintenance")
                .Add("GSM", "GSM")
                ' This branch keys the entry "Alternative Config" whereas both Chinese branches
                ' key it "Alternative", so a key lookup that works in one language misses in the
                ' other.
                .Add("Alternative Config", "Alternative Config")
                .Add("Expansion", "Expansion")
                .Add("AIN24_1", "Expansion AIN24 1")
                .Add("AIN24_2", "Expansion AIN24 2")
                .Add("AIN8", "Expansion AIN8")
                .Add("PLC", "PLC")

            End With

            If InitValue(0) = "HGM9320MPU(CAN)" Then
                With TreeView1.Nodes(0).Nodes("Mains").Nodes
                    .Add("Mains Options")
                    .Add("Mains Voltage")
                    .Add("Mains Frequency")
                End With
            End If

            With TreeView1.Nodes(0).Nodes("Engine").Nodes
                .Add("Engine Options")
                .Add("Engine Battery Voltage")
                .Add("Speed Settings")
            End With

            With TreeView1.Nodes(0).Nodes("Gen").Nodes
                .Add("Gen Options")
                .Add("Gen Voltage")
                .Add("Gen Frequency")
            End With

            With TreeView1.Nodes(0).Nodes("Sensor").Nodes
                .Add("Temperature Sensor")
                .Add("Pressure Sensor")
                .Add("Fuel Level Sensor")
                .Add("Flexible Sensor 1")
                .Add("Flexible Sensor 2")
            End With

            With TreeView1.Nodes(0).Nodes("Output").Nodes
                .Add("Relay Outputs")
                .Add("User Defined Period 1")
                .Add("User Defined Period 2")
                .Add("User Defined Period 3")
                .Add("User Defined Period 4")
                .Add("User Defined Period 5")
                .Add("User Defined Period 6")
                .Add("User Defined Combined 1-2")
                .Add("User Defined Combined 3-4")
                .Add("User Defined Combined 5-6")
            End With

            ' Must use the English key from the Add above; "Alternative" here would return Nothing
            ' and throw on .Nodes.
            With TreeView1.Nodes(0).Nodes("Alternative Config").Nodes
                .Add("Configuration 1")
                .Add("Configuration 2")
                .Add("Configuration 3")
            End With

            With TreeView1.Nodes(0).Nodes("Expansion").Nodes

                .Add("Expansion Input 1-8")
                .Add("Expansion Input 9-16")
                .Add("Expansion Output 1-16")

            End With

            ' Same eleven-page list as AIN24_2, matching the Chinese branches.
            With TreeView1.Nodes(0).Nodes("AIN24_1").Nodes
                .Add("Basic Settings")
                .Add("Flexible Sensor 15")
                .Add("Flexible Sensor 16")
                .Add("Flexible Sensor 17")
                .Add("Flexible Sensor 18")
                .Add("Flexible Sensor 19")
                .Add("Flexible Sensor 20")
                .Add("Flexible Sensor 21")
                .Add("Flexible Sensor 22")
                .Add("Flexible Sensor 23")
                .Add("Flexible Sensor 24")
            End With

            With TreeView1.Nodes(0).Nodes("AIN24_2").Nodes
                .Add("Basic Settings")
                .Add("Flexible Sensor 15")
                .Add("Flexible Sensor 16")
                .Add("Flexible Sensor 17")
                .Add("Flexible Sensor 18")
                .Add("Flexible Sensor 19")
                .Add("Flexible Sensor 20")
                .Add("Flexible Sensor 21")
                .Add("Flexible Sensor 22")
                .Add("Flexible Sensor 23")
                .Add("Flexible Sensor 24")

            End With

            With TreeView1.Nodes(0).Nodes("AIN8").Nodes
                .Add("Flexible Sensor 1")
                .Add("Flexible Sensor 2")
                .Add("Flexible Sensor 3")
                .Add("Flexible Sensor 4")
                .Add("Flexible Sensor 5")
                .Add("Flexible Sensor 6")
                .Add("Flexible Sensor 7")
                .Add("Flexible Sensor 8")
            End With

            ' Monitoring root; its seven children keep the order used in both Chinese branches.
            Me.TreeView1.Nodes.Add("Module Monitoring")
            With TreeView1.Nodes(1).Nodes
                .Add("Remote Control")
                .Add("Generator Status")
                .Add("Data Display 1")
                .Add("Data Display 2")
                .Add("Expansion AIN24")
                .Add("Expansion AIN8")
                .Add("Event Log and Module Info")
            End With

            Me.TreeView1.Nodes.Add("Module Calibrate")
            Me.TreeView1.Nodes(2).Nodes.Add("Date/Time and Accumulation")
            ' Calibration root built by the same PNodeIndex/ChildIndex rule as the other branches.
            If PNodeIndex = 2 And ChildIndex = 1 Then
                Me.TreeView1.Nodes(2).Nodes.Add("Data Calibrate")
            End If

        End If

        ' Reached after whichever branch ran, and also when InitValue(1) is none of 0, 1 or 2, in
        ' which case the tree was never cleared and keeps its previous nodes.
        Me.TreeView1.EndUpdate()
    End Sub

    '配置模块树
    Public Sub HGM9000_9120()

        ' Same three-way choice on InitValue(1) as HGM9000_9300MPU, building a smaller tree: no
        ' expansion, AIN24, AIN8 or PLC entries, two extra sensor pages and four monitoring pages.
        If InitValue(1) = 0 Then

            '清空树节点
            Me.TreeView1.Nodes.Clear()
            '初始化树
            Me.TreeView1.BeginUpdate()

            Me.TreeView1.Nodes.Add("模块配置")

            With TreeView1.Nodes(0).Nodes
                .Add("Module", "模块设置")
                ' Here the mains page depends on a suffix test instead of an exact match: any
                ' InitValue(0) whose last two characters are "20" qualifies, while values ending
                ' in "20(CAN)" or "21" do not, because EndsWith looks only at the end of the
                ' string.
                If InitValue(0).EndsWith("20") Then
                    .Add("Mains", "市电设置")
                End If
                .Add("Timer", "定时器设置")
                .Add("Engine", "发动机设置")
                .Add("Gen", "发电机设置")
                .Add("Load", "负载设置")
                .Add("Switch", "开关设置")
                .Add("Sensor", "模拟传感器设置")
                .Add("Input", "开关量输入口设置")
                .Add("Output", "继电器输出口设置")
                .Add("Scheduled Run", "定时开机设置")
                .Add("Scheduled Not Run", "定时不开机设置")
                .Add("Maintenance", "维护设置")
                .Add("GSM", "GSM设置")
                ' Alternative is the last configuration child in this family, giving 14 children,
                ' or 15 with Mains.
                .Add("Alternative", "选择性配置")

            End With


            ' Same suffix test as the Add above, so the Mains lookup only runs when that node
            ' exists.
            If InitValue(0).EndsWith("20") Then
                With TreeView1.Nodes(0).Nodes("Mains").Nodes
                    .Add("市电选项")
                    .Add("市电电压")
                    .Add("市电频率")
                End With
            End If

            With TreeView1.Nodes(0).Nodes("Engine").Nodes
                .Add("发动机选项")
                .Add("发动机电池电压")
                .Add("转速设置")
            End With

            With TreeView1.Nodes(0).Nodes("Gen").Nodes
                .Add("发电机选项")
                .Add("发电机电压")
                .Add("发电机频率")
            End With

            ' Seven sensor pages here against five in the other tree: oil and canopy temperature
            ' come after fuel level, which moves the two programmable sensors to indices 5 and 6
            ' instead of 3 and 4.
            With TreeView1.Nodes(0).Nodes("Sensor").Nodes
                .Add("温度传感器")
                .Add("压力传感器")
                .Add("燃油位传感器")
                .Add("油温传感器")
                .Add("箱温传感器")
                .Add("可编程传感器1")
                .Add("可编程传感器2")
            End With

            With TreeView1.Nodes(0).Nodes("Output").Nodes
                .Add("继电器输出口设置")
                .Add("自定义时间段输出1")
                .Add("自定义时间段输出2")
                .Add("自定义时间段输出3")
                .Add("自定义时间段输出4")
                .Add("自定义时间段输出5")
                .Add("自定义时间段输出6")
                .Add("自定义组合输出1-2")
                .Add("自定义组合输出3-4")
                .Add("自定义组合输出5-6")
            End With

            With TreeView1.Nodes(0).Nodes("Alternative").Nodes
                .Add("配置1")
                .Add("配置2")
                .Add("配置3")
            End With

            ' Monitoring root with four pages; one data-display page stands where the other tree
            ' has two data displays and two expansion pages, so the history page is at index 3
            ' here rather than 6.
            Me.TreeView1.Nodes.Add("模块监控")
            With TreeView1.Nodes(1).Nodes
                .Add("远程控制")
                .Add("发电机组状态")
                .Add("数据显示")
                .Add("历史记录及模块信息")
            End With

            Me.TreeView1.Nodes.Add("模块校准")
            Me.TreeView1.Nodes(2).Nodes.Add("日期/时间及累计数据")
            ' The second calibration page depends only on PNodeIndex and ChildIndex, not on the
            ' model, exactly as in the 9300MPU tree.
            If PNodeIndex = 2 And ChildIndex = 1 Then
                Me.TreeView1.Nodes(2).Nodes.Add("数据校准")
            End If
        ElseIf InitValue(1) = 2 Then

            '清空树结点，重新初始化
            Me.TreeView1.Nodes.Clear()

            '初始化树
            Me.TreeView1.BeginUpdate()

            ' Traditional Chinese variant of this method's tree, with the same keys and layout as
            ' the simplified branch above.
            Me.TreeView1.Nodes.Add("模塊配置")

            With TreeView1.Nodes(0).Nodes
                .Add("Module", "模塊設置")
                If InitValue(0).EndsWith("20") Then
                    .Add("Mains", "市電設置")
                End If
                .Add("Timer", "定時器設置")
                .Add("Engine", "發動機設置")
                .Add("Gen", "發電機設置")
                .Add("Load", "負載設置")
                .Add("Switch", "開關設置")
                .Add("Sensor", "模擬傳感器設置")
                .Add("Input", "開關量輸入口設置")
                .Add("Output", "繼電器輸出口設置")
                .Add("Scheduled Run", "定時開機設置")
                .Add("Scheduled Not Run", "定時不開機設置")
                .Add("Maintenance", "維護設置")
                .Add("GSM", "GSM設置")
                .Add("Alternative", "選擇性配置")

            End With


            ' Guard kept identical to the suffix test on the Add above so Nodes("Mains") is never
            ' Nothing here.
            If InitValue(0).EndsWith("20") Then
                With TreeView1.Nodes(0).Nodes("Mains").Nodes
                    .Add("市電選項")
                    .Add("市電電壓")
                    .Add("市電頻率")
                End With
            End If

            With TreeView1.Nodes(0).Nodes("Engine").Nodes
                .Add("發動機選項")
                .Add("發動機電池電壓")
                .Add("轉速設置")
            End With

            With TreeView1.Nodes(0).Nodes("Gen").Nodes
                .Add("發電機選項")
                .Add("發電機電壓")
                .Add("發電機頻率")
            End With

            ' Same seven-sensor order as the simplified branch, programmable sensors again at
            ' indices 5 and 6.
            With TreeView1.Nodes(0).Nodes("Sensor").Nodes
                .Add("溫度傳感器")
                .Add("壓力傳感器")
                .Add("燃油位傳感器")
                .Add("油溫傳感器")
                .Add("箱溫傳感器")
                .Add("可編程傳感器1")
                .Add("可編程傳感器2")
            End With

            With TreeView1.Nodes(0).Nodes("Output").Nodes
                .Add("繼電器輸出口設置")
                .Add("自定義時間段輸出1")
                .Add("自定義時間段輸出2")
                .Add("自定義時間段輸出3")
                .Add("自定義時間段輸出4")
                .Add("自定義時間段輸出5")
                .Add("自定義時間段輸出6")
                .Add("自定義組合輸出1-2")
                .Add("自定義組合輸出3-4")
                .Add("自定義組合輸出5-6")
            End With

            With TreeView1.Nodes(0).Nodes("Alternative").Nodes
                .Add("配置1")
                .Add("配置2")
                .Add("配置3")
            End With

            ' Four monitoring pages in the same order as the simplified branch.
            Me.TreeView1.Nodes.Add("模塊監控")
            With TreeView1.Nodes(1).Nodes
                .Add("遠程控制")
                .Add("發電機組狀態")
                .Add("數據顯示")
                .Add("歷史記錄及模塊信息")
            End With

            Me.TreeView1.Nodes.Add("模塊校準")
            Me.TreeView1.Nodes(2).Nodes.Add("日期/時間及累計數據")
            If PNodeIndex = 2 And ChildIndex = 1 Then
                Me.TreeView1.Nodes(2).Nodes.Add("數據校準")
            End If

        ElseIf InitValue(1) = 1 Then

            '清空树节点
            Me.TreeView1.Nodes.Clear()

            ' English variant; as in the other method, the root text "Module" coincides with its
            ' first child's key but they live in different collections.
            Me.TreeView1.Nodes.Add("Module")

            With Me.TreeView1.Nodes(0).Nodes

                .Add("Module", "Module Settings")
                If InitValue(0).EndsWith("20") Then
                    .Add("Mains", "Mains")
                End If
                .Add("Timer", "Timers")
                .Add("Engine", "Engine")
                .Add("Gen", "Generator")
                .Add("Load", "Load")
                .Add("Switch", "Switch")
                .Add("Sensor", "Sensor")
                .Add("Input", "Digital Inputs")
                .Add("Output", "Relay Outputs")
                .Add("Scheduled Run", "Scheduled Run")
                .Add("Scheduled Not Run", "Scheduled Not Run")
                .Add("Maintenance", "Maintenance")
                .Add("GSM", "GSM")
                ' Again keyed "Alternative Config" rather than the "Alternative" used by the
                ' Chinese branches; the lookup further down follows this key.
                .Add("Alternative Config", "Alternative Config")

            End With

            If InitValue(0).EndsWith("20") Then
                With TreeView1.Nodes(0).Nodes("Mains").Nodes
                    .Add("Mains Options")
                    .Add("Mains Voltage")
                    .Add("Mains Frequency")
                End With
            End If

            With TreeView1.Nodes(0).Nodes("Engine").Nodes
                .Add("Engine Options")
                .Add("Engine Battery Voltage")
                .Add("Speed Settings")
            End With

            With TreeView1.Nodes(0).Nodes("Gen").Nodes
                .Add("Gen Options")
                .Add("Gen Voltage")
                .Add("Gen Frequency")
            End With

            ' English sensor list in the same order as the Chinese branches, so index positions
            ' match across languages.
            With TreeView1.Nodes(0).Nodes("Sensor").Nodes
                .Add("Temperature Sensor")
                .Add("Pressure Sensor")
                .Add("Fuel Level Sensor")
                .Add("Oil Temperature Sensor")
                .Add("Canopy Temperature Sensor")
                .Add("Flexible Sensor 1")
                .Add("Flexible Sensor 2")
            End With

            With TreeView1.Nodes(0).Nodes("Output").Nodes
                .Add("Relay Outputs")
                .Add("User Defined Period 1")
                .Add("User Defined Period 2")
                .Add("User Defined Period 3")
                .Add("User Defined Period 4")
                .Add("User Defined Period 5")
                .Add("User Defined Period 6")
                .Add("User Defined Combined 1-2")
                .Add("User Defined Combined 3-4")
                .Add("User Defined Combined 5-6")
            End With

            With TreeView1.Nodes(0).Nodes("Alternative Config").Nodes
                .Add("Configuration 1")
                .Add("Configuration 2")
                .Add("Configuration 3")
            End With

            ' Four monitoring pages matching the Chinese branches' order.
            Me.TreeView1.Nodes.Add("Module Monitoring")
            With TreeView1.Nodes(1).Nodes
                .Add("Remote Control")
                .Add("Generator Status")
                .Add("Data Display")
                .Add("Event Log and Module Info")
            End With

            Me.TreeView1.Nodes.Add("Module Calibrate")
            Me.TreeView1.Nodes(2).Nodes.Add("Date/Time and Accumulation")
            ' Same calibration condition as every other branch in this file.
            If PNodeIndex = 2 And ChildIndex = 1 Then
                Me.TreeView1.Nodes(2).Nodes.Add("Data Calibrate")
            End If

        End If

        ' Shared end of all branches, as in HGM9000_9300MPU: with an unrecognised InitValue(1) the
        ' previous tree remains untouched.
        Me.TreeView1.EndUpdate()
    End Sub


End Class
