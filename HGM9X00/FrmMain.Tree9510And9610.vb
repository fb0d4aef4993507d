' Builds the main form's navigation tree for two controller families. TreeView1 gets three root
' groups: configuration, monitoring and calibration. Their children depend on the model string in
' InitValue(0) and the display language in InitValue(1), where 0 is simplified Chinese, 2 is
' traditional Chinese and 1 is English. Each builder clears the tree and adds the roots in a fixed
' order, so Nodes(0), Nodes(1) and Nodes(2) always name them. It then fills subgroups by looking
' up the keyed children created with the two-argument Add, whose first argument is the key and
' second the caption. The three language branches mirror each other, so a structural change must
' be repeated in all of them.
Imports HGM6110.Define
Imports HGM6110.CAN
Imports HGM6110.UserFunction
Imports System.Threading
Imports System.IO.Ports
Imports System.Math
Imports HGM6110.HGM_PowerUP_Crc
Imports HGM6110.M6_Encryption
Imports System.Security
Imports System.Security.Cryptography
Imports HGM9000.Hgm9510_Constc_mask

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the tree for the 9510 family. The Mains group appears only when InitValue(0) equals
    ''' "HGM9520". This family carries Sync, SyncAdjust, Expansion and PLC groups that the 9610
    ''' builder does not add.
    ''' </summary>
    Public Sub HGM9000_9510_20()
        ' InitValue(1) is compared with numbers while InitValue(0) is compared with a model
        ' string, so the array holds mixed values. A language code other than 0, 1 or 2 skips
        ' every branch and leaves the existing nodes in place, but the two calls after End If
        ' still run.
        If InitValue(1) = 0 Then
            Me.TreeView1.Nodes.Clear()
            ' Repainting is suspended while dozens of nodes are added; the matching EndUpdate sits
            ' at the end of the method, after all branches.
            Me.TreeView1.BeginUpdate()
            Me.TreeView1.Nodes.Add("模块配置")

            ' The tree was just cleared and one root added, so Nodes(0) is the configuration root
            ' and its children are added here.
            With TreeView1.Nodes(0).Nodes
                ' The key "Module" is separate from the caption. Keys stay in English across the
                ' Chinese branches, so the With blocks below can find a group without depending on
                ' its caption.
                .Add("Module", "模块设置")
                ' Mains is inserted second only for HGM9520, which shifts the index of every later
                ' sibling by one; the lookups below go by key, so they are unaffected.
                If InitValue(0) = "HGM9520" Then
                    .Add("Mains", "市电设置")
                End If

                .Add("Timer", "定时器设置")
                .Add("Engine", "发动机设置")
                .Add("Gen", "发电机设置")
                .Add("Switch", "开关设置")
                .Add("Sensor", "模拟传感器设置")
                .Add("Input", "开关量输入口设置")
                .Add("Output", "继电器输出口设置")

                .Add("Scheduled Run", "定时开机设置")
                .Add("Scheduled Not Run", "定时不开机设置")
                .Add("Maintenance", "维护设置")
                .Add("Alternative", "选择性配置")
                .Add("Sync", "同步设置")
                .Add("SyncAdjust", "同步校准")
                .Add("Expansion", "扩展模块")
                .Add("PLC", "PLC")

            End With
            ' This test must stay identical to the one above. Nodes("Mains") yields Nothing when
            ' no child has that key, and reading .Nodes from Nothing would throw.
            If InitValue(0) = "HGM9520" Then
                With TreeView1.Nodes(0).Nodes("Mains").Nodes
                    .Add("市电选项")
                    .Add("市电电压")
                    .Add("市电频率")
                    .Add("电流/功率")
                    ' Only this Mains child has a key, "MainSync", so it alone can be found by
                    ' key; its plain-text siblings are reachable only by index or text.
                    .Add("MainSync", "市电解列")
                End With
            End If


            ' Each key looked up in these With blocks must match one added to the configuration
            ' root above, or the lookup yields Nothing and the Add call throws.
            With TreeView1.Nodes(0).Nodes("Engine").Nodes
                .Add("发动机选项")
                .Add("发动机电池电压")
                .Add("转速设置")

            End With
            With TreeView1.Nodes(0).Nodes("Gen").Nodes
                .Add("发电机选项")
                .Add("发电机电压")
                .Add("发电机频率")
                .Add("发电机电流")
                .Add("发电机功率")

            End With
            With TreeView1.Nodes(0).Nodes("Sensor").Nodes
                .Add("温度传感器")
                .Add("压力传感器")
                .Add("燃油位传感器")
                .Add("可编程传感器1")
                .Add("可编程传感器2")

            End With

            ' Ten children are added in this order: the general relay page, six user-defined
            ' period outputs, then three combined outputs for periods 1-2, 3-4 and 5-6.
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

            ' The Chinese branches key this group "Alternative", while the English branch uses
            ' "Alternative Config", so each lookup must use its own branch's key.
            With TreeView1.Nodes(0).Nodes("Alternative").Nodes
                .Add("配置1")
                .Add("配置2")
                .Add("配置3")

            End With
            With TreeView1.Nodes(0).Nodes("Sync").Nodes
                .Add("自动同步")
                .Add("同步检测")
                .Add("多机同步")
                .Add("非重要负载设置")

            End With

            With TreeView1.Nodes(0).Nodes("SyncAdjust").Nodes
                .Add("多机通讯")
                .Add("同步控制")
                .Add("负载控制")
                .Add("负载大小")
                .Add("GOV/AVR")

            End With

            With TreeView1.Nodes(0).Nodes("Expansion").Nodes
                .Add("扩展输入口1-8")
                .Add("扩展输入口9-16")
                .Add("扩展输出口1-16")

            End With

            ' Added second, this root takes index 1, which the With block below relies on.
            Me.TreeView1.Nodes.Add("模块监控")
            With TreeView1.Nodes(1).Nodes
                .Add("远程控制")
                .Add("发电机组状态")
                .Add("数据显示1")
                .Add("数据显示2")
                .Add("历史记录及模块信息")
            End With

            ' The third root takes index 2. It always gets the date/time and accumulation child,
            ' and gets a second child only under the test below.
            Me.TreeView1.Nodes.Add("模块校准")
            Me.TreeView1.Nodes(2).Nodes.Add("日期/时间及累计数据")
            ' PNodeIndex and ChildIndex are read here but set elsewhere; the data-calibration
            ' child is added only when they are 2 and 1 at the moment the tree is rebuilt.
            If PNodeIndex = 2 And ChildIndex = 1 Then

                Me.TreeView1.Nodes(2).Nodes.Add("数据校准")
            End If
        ElseIf InitValue(1) = 2 Then
            ' This branch repeats the simplified-Chinese branch node for node, with the same keys
            ' and only the captions changed.
            Me.TreeView1.Nodes.Clear()
            Me.TreeView1.BeginUpdate()
            Me.TreeView1.Nodes.Add("模塊配置")

            With TreeView1.Nodes(0).Nodes
                .Add("Module", "模塊設置")
                If InitValue(0) = "HGM9520" Then
                    .Add("Mains", "市電設置")
                End If

                .Add("Timer", "定時器設置")
                .Add("Engine", "發動機設置")
                .Add("Gen", "發電機設置")
                .Add("Switch", "開關設置")
                .Add("Sensor", "模擬傳感器設置")
                .Add("Input", "開關量輸入口設置")
                .Add("Output", "繼電器輸出口設置")

                .Add("Scheduled Run", "定時開機設置")
                .Add("Scheduled Not Run", "定時不開機設置")
                .Add("Maintenance", "維護設置")
                .Add("Alternative", "選擇性配置")
                .Add("Sync", "同步設置")
                .Add("SyncAdjust", "同步校準")
                .Add("Expansion", "擴展模塊")
                .Add("PLC", "PLC")

            End With
            ' Same guard as the Add of the Mains group; both must test the same model string.
            If InitValue(0) = "HGM9520" Then
                With TreeView1.Nodes(0).Nodes("Mains").Nodes
                    .Add("市電選項")
                    .Add("市電電壓")
                    .Add("市電頻率")
                    .Add("電流/功率")
                    .Add("MainSync", "市電解列")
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
                .Add("發電機電流")
                .Add("發電機功率")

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

            ' Keyed "Alternative" here as well, matching the Add in this branch's configuration
            ' root.
            With TreeView1.Nodes(0).Nodes("Alternative").Nodes
                .Add("配置1")
                .Add("配置2")
                .Add("配置3")

            End With



            With TreeView1.Nodes(0).Nodes("Sync").Nodes
                .Add("自動同步")
                .Add("同步檢測")
                .Add("多機同步")
                .Add("非重要負載設置")

            End With
            With TreeView1.Nodes(0).Nodes("SyncAdjust").Nodes
                .Add("多機通訊")
                .Add("同步控制")
                .Add("負載控制")
                .Add("負載大小")
                .Add("GOV/AVR")

            End With

            With TreeView1.Nodes(0).Nodes("Expansion").Nodes
                .Add("擴展輸入口1-8")
                .Add("擴展輸入口9-16")
                .Add("擴展輸出口1-16")

            End With


            Me.TreeView1.Nodes.Add("模塊監控")
            With TreeView1.Nodes(1).Nodes
                .Add("遠程控制")
                .Add("發電機組狀態")
                .Add("數據顯示1")
                .Add("數據顯示2")
                .Add("歷史記錄及模塊信息")
            End With
            Me.TreeView1.Nodes.Add("模塊校準")
            Me.TreeView1.Nodes(2).Nodes.Add("日期/時間及累計數據")
            ' Same gate as in the other branches; with any other index pair the calibration root
            ' has one child.
            If PNodeIndex = 2 And ChildIndex = 1 Then

                Me.TreeView1.Nodes(2).Nodes.Add("數據校準")
            End If
        ElseIf InitValue(1) = 1 Then
            ' The English captions use the same keys as the Chinese branches except for the
            ' alternative-configuration group.
            Me.TreeView1.Nodes.Clear()
            ' The English root names differ from the Chinese ones, so code that identifies a root
            ' by its text gets different values per language; indices 0 to 2 stay the same.
            Me.TreeView1.Nodes.Add("Module")

            With TreeView1.Nodes(0).Nodes
                .Add("Module", "Module Settings")
                If InitValue(0) = "HGM9520" Then
                    .Add("Mains", "Mains")
                End If

                .Add("Timer", "Timers")
                .Add("Engine", "Engine")
                .Add("Gen", "Generator")
                .Add("Switch", "Switch")
                .Add("Sensor", "Sensor")
                .Add("Input", "Digital Inputs")
                .Add("Output", "Relay Outputs")

                .Add("Scheduled Run", "Scheduled Run")
                .Add("Scheduled Not Run", "Scheduled Not Run")
                .Add("Maintenance", "Maintenance")
                ' The key here is "Alternative Config", not "Alternative", and the With block
                ' further down uses this spelling; a lookup by "Alternative" would return Nothing
                ' in English mode.
                .Add("Alternative Config", "Alternative Config")
                .Add("Sync", "Sync")
                .Add("SyncAdjust", "Sync Calibration")
                .Add("Expansion", "Expansion")
                .Add("PLC", "PLC")

            End With

            ' Must stay in step with the model test that added the Mains group, for the same
            ' Nothing-lookup reason as in the Chinese branches.
            If InitValue(0) = "HGM9520" Then
                With TreeView1.Nodes(0).Nodes("Mains").Nodes

                    .Add("Mains Options")
                    .Add("Mains Voltage")
                    .Add("Mains Frequency")
                    .Add("Current/Power")
                    .Add("MainSync", "Mains Decoupling")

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
                .Add("Gen Current")
                .Add("Gen Power")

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

            ' Uses the English-only key added above; changing either spelling alone would make
            ' this lookup fail.
            With TreeView1.Nodes(0).Nodes("Alternative Config").Nodes

                .Add("Configuration 1")
                .Add("Configuration 2")
                .Add("Configuration 3")

            End With
            With TreeView1.Nodes(0).Nodes("Sync").Nodes

                .Add("Auto Sync")
                .Add("Check Sync")
                .Add("Multi Sync")
                .Add("Load Shedding Control")

            End With
            With TreeView1.Nodes(0).Nodes("SyncAdjust").Nodes

                .Add("MSC")
                .Add("Sync Control")
                .Add("Load Control")
                .Add("Load Levels")
                .Add("GOV/AVR")

            End With

            With TreeView1.Nodes(0).Nodes("Expansion").Nodes
                .Add("Expansion Input 1-8")
                .Add("Expansion Input 9-16")
                .Add("Expansion Output 1-16")

            End With

            ' Added after the configuration root, so it takes index 1 in English mode as well.
            Me.TreeView1.Nodes.Add("Module Monitoring")
            With TreeView1.Nodes(1).Nodes

                .Add("Remote Control")
                .Add("Generator Status")
                .Add("Data Display 1")
                .Add("Data Display 2")
                .Add("Event Log and Module Info")
            End With

            Me.TreeView1.Nodes.Add("Module Calibrate")
            Me.TreeView1.Nodes(2).Nodes.Add("Date/Time and Accumulation")
            ' The same index pair gates the extra calibration child in all three branches.
            If PNodeIndex = 2 And ChildIndex = 1 Then

                Me.TreeView1.Nodes(2).Nodes.Add("Data Calibrate")
            End If
        End If
        ' Runs after whichever branch was taken, and also when no branch matched; the 9610 builder
        ' has no such call.
        Common.Mains_display_on1()
        ' Ends the update started by BeginUpdate, so the tree is drawn once with all nodes in
        ' place.
        Me.TreeView1.EndUpdate()
    End Sub

    '带电压的机型
    Public Sub HGM9000_9610_20()
        ' The layout is the same as in the 9510 builder, but the Mains group depends on "HGM9620".
        ' The configuration root gains Load, Network and GSM groups, and the Sync, SyncAdjust,
        ' Expansion and PLC groups are not added.
        If InitValue(1) = 0 Then
            Me.TreeView1.Nodes.Clear()
            Me.TreeView1.BeginUpdate()
            Me.TreeView1.Nodes.Add("模块配置")

            With TreeView1.Nodes(0).Nodes
                .Add("Module", "模块设置")
                ' Only HGM9620 gets a Mains group in this family; the later lookup must use the
                ' same test.
                If InitValue(0) = "HGM9620" Then
                    .Add("Mains", "市电设置")
                End If

                .Add("Timer", "定时器设置")
                .Add("Engine", "发动机设置")
                .Add("Gen", "发电机设置")
                ' Load sits between Gen and Switch and gets no children here, so it appears as a
                ' leaf.
                .Add("Load", "负载设置")

                .Add("Switch", "开关设置")
                .Add("Sensor", "模拟传感器设置")
                .Add("Input", "开关量输入口设置")
                .Add("Output", "继电器输出口设置")
                ' Network, GSM and the other keyed groups without a With block below stay leaves
                ' in this tree.
                .Add("Network", "网络设置")

                .Add("Scheduled Run", "定时开机设置")
                .Add("Scheduled Not Run", "定时不开机设置")
                .Add("Maintenance", "维护设置")

                .Add("GSM", "GSM设置")
                .Add("Alternative", "选择性配置")

            End With
            If InitValue(0) = "HGM9620" Then
                ' Mains gets three children here, with no keyed decoupling entry and no
                ' current/power page as in the 9510 tree.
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
            ' Gen has three children; the current and power pages of the 9510 tree are not added
            ' here.
            With TreeView1.Nodes(0).Nodes("Gen").Nodes
                .Add("发电机选项")
                .Add("发电机电压")
                .Add("发电机频率")

            End With
            With TreeView1.Nodes(0).Nodes("Sensor").Nodes
                .Add("温度传感器")
                .Add("压力传感器")
                .Add("燃油位传感器")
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

            ' This family's tree ends with the alternative configurations; the monitoring root
            ' follows directly.
            With TreeView1.Nodes(0).Nodes("Alternative").Nodes
                .Add("配置1")
                .Add("配置2")
                .Add("配置3")

            End With

            ' Second root at index 1, same as in the 9510 builder, so index-based code works for
            ' both families.
            Me.TreeView1.Nodes.Add("模块监控")
            With TreeView1.Nodes(1).Nodes
                .Add("远程控制")
                .Add("发电机组状态")
                .Add("数据显示1")
                .Add("数据显示2")
                .Add("历史记录及模块信息")
            End With

            Me.TreeView1.Nodes.Add("模块校准")
            Me.TreeView1.Nodes(2).Nodes.Add("日期/时间及累计数据")
            ' The data-calibration child uses the same index gate as in the other builder.
            If PNodeIndex = 2 And ChildIndex = 1 Then

                Me.TreeView1.Nodes(2).Nodes.Add("数据校准")
            End If
        ElseIf InitValue(1) = 2 Then
            ' The traditional Chinese branch mirrors the simplified one, including the
            ' "Alternative" key and the HGM9620 guard.
            Me.TreeView1.Nodes.Clear()
            Me.TreeView1.BeginUpdate()
            Me.TreeView1.Nodes.Add("模塊配置")

            With TreeView1.Nodes(0).Nodes
                .Add("Module", "模塊設置")
                If InitValue(0) = "HGM9620" Then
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
                .Add("Network", "網絡設置")

                .Add("Scheduled Run", "定時開機設置")
                .Add("Scheduled Not Run", "定時不開機設置")
                .Add("Maintenance", "維護設置")
                .Add("GSM", "GSM設置")
                .Add("Alternative", "選擇性配置")

            End With
            If InitValue(0) = "HGM9620" Then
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
            Me.TreeView1.Nodes.Add("模塊監控")
            With TreeView1.Nodes(1).Nodes
                .Add("遠程控制")
                .Add("發電機組狀態")
                .Add("數據顯示1")
                .Add("數據顯示2")
                .Add("歷史記錄及模塊信息")
            End With
            Me.TreeView1.Nodes.Add("模塊校準")
            Me.TreeView1.Nodes(2).Nodes.Add("日期/時間及累計數據")
            If PNodeIndex = 2 And ChildIndex = 1 Then

                Me.TreeView1.Nodes(2).Nodes.Add("數據校準")
            End If
        ElseIf InitValue(1) = 1 Then
            ' English branch with the same structure; only the alternative-configuration key
            ' differs from the Chinese branches.
            Me.TreeView1.Nodes.Clear()
            Me.TreeView1.Nodes.Add("Module")

            With TreeView1.Nodes(0).Nodes
                .Add("Module", "Module Settings")
                If InitValue(0) = "HGM9620" Then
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
                .Add("Network", "Network")

                .Add("Scheduled Run", "Scheduled Run")
                .Add("Scheduled Not Run", "Scheduled Not Run")
                .Add("Maintenance", "Maintenance")

                .Add("GSM", "GSM")
                ' Keyed "Alternative Config" to match the lookup further down in this branch.
                .Add("Alternative Config", "Alternative Config")

            End With

            ' Repeats the HGM9620 test so that Nodes("Mains") is only read when that group was
            ' added.
            If InitValue(0) = "HGM9620" Then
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

            ' Must use the English key added above; "Alternative" does not exist in this branch.
            With TreeView1.Nodes(0).Nodes("Alternative Config").Nodes

                .Add("Configuration 1")
                .Add("Configuration 2")
                .Add("Configuration 3")

            End With

            Me.TreeView1.Nodes.Add("Module Monitoring")
            With TreeView1.Nodes(1).Nodes

                .Add("Remote Control")
                .Add("Generator Status")
                .Add("Data Display 1")
                .Add("Data Display 2")
                .Add("Event Log and Module Info")
            End With

            Me.TreeView1.Nodes.Add("Module Calibrate")
            Me.TreeView1.Nodes(2).Nodes.Add("Date/Time and Accumulation")
            ' Same gate as in the Chinese branches; otherwise the calibration root keeps its
            ' single date/time child.
            If PNodeIndex = 2 And ChildIndex = 1 Then

                Me.TreeView1.Nodes(2).Nodes.Add("Data Calibrate")
            End If
        End If
        ' Ends the batched update; unlike the 9510 builder, no Common call runs before it.
        Me.TreeView1.EndUpdate()
    End Sub
End Class
