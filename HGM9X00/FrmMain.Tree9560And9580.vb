' Builds the main form's navigation TreeView for two device variants, with one method per variant;
' each method rebuilds the tree in one of three label languages chosen by Define.InitValue(1): 0
' gives simplified Chinese, 2 traditional Chinese and 1 English. Every branch adds three root
' nodes in a fixed order (configuration, monitoring, calibration), and later lines reach those
' roots by index 0, 1 and 2. Configuration groups are reached by the string keys given when they
' were added. The form fields PNodeIndex and ChildIndex decide whether the calibration root gets a
' second child. The 9580 tree is a smaller version of the 9560 tree: six configuration groups are
' gone and fewer children are added.
Imports HGM9X00.NorleNix.CBB
Imports HGM6110.OPT

Imports System.Resources
Imports System.Threading
Imports NorleNix.COMMBUS
Imports framework.gentype
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the tree for the 9560 variant. If InitValue(1) is anything other than 0, 1 or 2, no
    ''' branch matches, so the current nodes stay as they are and only EndUpdate runs.
    ''' </summary>
    Public Sub HGM9000_9560()
        If Define.InitValue(1) = 0 Then
            ' Clearing first makes repeated calls replace the tree rather than add to it. Clear
            ' runs before BeginUpdate here, so only the adds that follow are batched until
            ' EndUpdate.
            Me.TreeView1.Nodes.Clear()
            Me.TreeView1.BeginUpdate()
            Me.TreeView1.Nodes.Add("模块配置")
            ' Add(key, text) gives each group a key that is separate from its displayed text, so
            ' the With blocks below can find a group by the same key whatever the language.
            ' Renaming a key here means renaming the lookup that uses it.
            With Me.TreeView1.Nodes(0).Nodes
                .Add("Module", "模块设置")
                .Add("Mains", "市电设置")
                .Add("Timer", "定时器设置")
                .Add("Voltage", "供电电池电压")
                .Add("Gen", "母排设置")
                .Add("Switch", "开关设置")
                .Add("Input", "开关量输入口设置")
                .Add("Output", "继电器输出口设置")
                .Add("Scheduled Run", "定时开机设置")
                .Add("Scheduled Not Run", "定时不开机设置")
                .Add("Maintenance", "维护设置")
                .Add("Alternative", "选择性配置")
                .Add("Sync", "同步设置")
                .Add("SyncAdjust", "同步校准")
            End With
            ' A lookup by key returns Nothing when no child has that key, and the .Nodes access
            ' would then throw. Each of these blocks must therefore come after the Add that
            ' created the keyed group.
            With Me.TreeView1.Nodes(0).Nodes("Mains").Nodes
                .Add("市电选项")
                .Add("市电电压")
                .Add("市电频率")
                .Add("电流/功率")
                ' This is the only mains child with a key ("MainSync"). Its siblings are added by
                ' text alone, so code can reach them only by position or by text.
                .Add("MainSync", "市电解列")
            End With
            With Me.TreeView1.Nodes(0).Nodes("Gen").Nodes
                .Add("母排选项")
                .Add("母排电流")
                .Add("母排功率")
            End With
            ' The output group gets four children in every language: the relay output page, then
            ' the three combined-output pairs in ascending order.
            With Me.TreeView1.Nodes(0).Nodes("Output").Nodes
                .Add("继电器输出口设置")
                .Add("自定义组合输出1-2")
                .Add("自定义组合输出3-4")
                .Add("自定义组合输出5-6")
            End With
            With Me.TreeView1.Nodes(0).Nodes("Alternative").Nodes
                .Add("配置1")
                .Add("配置2")
                .Add("配置3")
            End With
            With Me.TreeView1.Nodes(0).Nodes("Sync").Nodes
                .Add("同步检测")
                .Add("多机同步")
            End With
            With Me.TreeView1.Nodes(0).Nodes("SyncAdjust").Nodes
                .Add("多机通讯")
                .Add("同步控制")
                .Add("负载控制")
                .Add("负载大小")
            End With
            ' Roots are reached by index, so adding them in another order would point Nodes(1) and
            ' Nodes(2) at the wrong root.
            Me.TreeView1.Nodes.Add("模块监控")
            With Me.TreeView1.Nodes(1).Nodes
                .Add("远程控制")
                .Add("模块状态")
                .Add("电量显示")
                .Add("历史记录及模块信息")
            End With
            Me.TreeView1.Nodes.Add("模块校准")
            Me.TreeView1.Nodes(2).Nodes.Add("日期/时间及累计数据")
            ' With PNodeIndex 2 and ChildIndex 1 the calibration root ends up with two children;
            ' with any other pair of values it has only the first.
            If PNodeIndex = 2 And ChildIndex = 1 Then
                Me.TreeView1.Nodes(2).Nodes.Add("数据校准")
            End If
        ElseIf Define.InitValue(1) = 2 Then
            ' Value 2 keeps the same keys, order and gating as branch 0 and changes only the
            ' labels. A change to the structure therefore has to be made in this branch, in branch
            ' 0 and in the English branch.
            Me.TreeView1.Nodes.Clear()
            Me.TreeView1.BeginUpdate()
            Me.TreeView1.Nodes.Add("模塊配置")
            With Me.TreeView1.Nodes(0).Nodes
                .Add("Module", "模塊設置")
                .Add("Mains", "市電設置")
                .Add("Timer", "定時器設置")
                .Add("Voltage", "供電電池電壓")
                .Add("Gen", "母排設置")
                .Add("Switch", "開關設置")
                .Add("Input", "開關量輸入口設置")
                .Add("Output", "繼電器輸出口設置")
                .Add("Scheduled Run", "定時開機設置")
                .Add("Scheduled Not Run", "定時不開機設置")
                .Add("Maintenance", "維護設置")
                .Add("Alternative", "選擇性配置")
                .Add("Sync", "同步設置")
                .Add("SyncAdjust", "同步校準")
            End With
            With Me.TreeView1.Nodes(0).Nodes("Mains").Nodes
                .Add("市電選項")
                .Add("市電電壓")
                .Add("市電頻率")
                .Add("電流/功率")
                .Add("MainSync", "市電解列")
            End With
            With Me.TreeView1.Nodes(0).Nodes("Gen").Nodes
                .Add("母排選項")
                .Add("母排電流")
                .Add("母排功率")
            End With
            With Me.TreeView1.Nodes(0).Nodes("Output").Nodes
                .Add("繼電器輸出口設置")
                .Add("自定義組合輸出1-2")
                .Add("自定義組合輸出3-4")
                .Add("自定義組合輸出5-6")
            End With
            With Me.TreeView1.Nodes(0).Nodes("Alternative").Nodes
                .Add("配置1")
                .Add("配置2")
                .Add("配置3")
            End With
            With Me.TreeView1.Nodes(0).Nodes("Sync").Nodes
                .Add("同步檢測")
                .Add("多機同步")
            End With
            With Me.TreeView1.Nodes(0).Nodes("SyncAdjust").Nodes
                .Add("多機通訊")
                .Add("同步控制")
                .Add("負載控制")
                .Add("負載大小")
            End With
            Me.TreeView1.Nodes.Add("模塊監控")
            With Me.TreeView1.Nodes(1).Nodes
                .Add("遠程控制")
                .Add("模塊狀態")
                .Add("電量顯示")
                .Add("歷史記錄及模塊信息")
            End With
            Me.TreeView1.Nodes.Add("模塊校準")
            Me.TreeView1.Nodes(2).Nodes.Add("日期/時間及累計數據")
            If PNodeIndex = 2 And ChildIndex = 1 Then
                Me.TreeView1.Nodes(2).Nodes.Add("數據校準")
            End If

        ElseIf Define.InitValue(1) = 1 Then
            ' Value 1 gives English labels. The structure matches the Chinese branches, except
            ' that the alternative-configuration group is keyed "Alternative Config" instead of
            ' "Alternative".
            Me.TreeView1.Nodes.Clear()
            Me.TreeView1.Nodes.Add("Module")
            With Me.TreeView1.Nodes(0).Nodes
                .Add("Module", "Module Settings")
                .Add("Mains", "Mains")
                .Add("Timer", "Timers")
                .Add("Voltage", "Battery Voltage")
                .Add("Gen", "Bus")
                .Add("Switch", "Switch")
                .Add("Input", "Digital Inputs")
                .Add("Output", "Relay Outputs")
                .Add("Scheduled Run", "Scheduled Run")
                .Add("Scheduled Not Run", "Scheduled Not Run")
                .Add("Maintenance", "Maintenance")
                .Add("Alternative Config", "Alternative Config")
                .Add("Sync", "Sync")
                .Add("SyncAdjust", "Sync Calibration")
            End With
            With Me.TreeView1.Nodes(0).Nodes("Mains").Nodes
                .Add("Mains Options")
                .Add("Mains Voltage")
                .Add("Mains Frequency")
                .Add("Current/Power")
                .Add("MainSync", "Mains Decoupling")
            End With
            With Me.TreeView1.Nodes(0).Nodes("Gen").Nodes
                .Add("Bus Options")
                .Add("Bus Current")
                .Add("Bus Power")
            End With
            With Me.TreeView1.Nodes(0).Nodes("Output").Nodes
                .Add("Relay Outputs")
                .Add("User Defined Combined 1-2")
                .Add("User Defined Combined 3-4")
                .Add("User Defined Combined 5-6")
            End With
            ' This lookup must use "Alternative Config" to match the key given in this branch. In
            ' this tree, "Alternative" would return Nothing and the .Nodes access would throw.
            With Me.TreeView1.Nodes(0).Nodes("Alternative Config").Nodes
                .Add("Configuration 1")
                .Add("Configuration 2")
                .Add("Configuration 3")
            End With
            With Me.TreeView1.Nodes(0).Nodes("Sync").Nodes
                .Add("Check Sync")
                .Add("Multi Sync")
            End With
            With Me.TreeView1.Nodes(0).Nodes("SyncAdjust").Nodes
                ' The English label for the first sync-calibration child is the short form "MSC".
                ' The Chinese branches use a full phrase for the same position.
                .Add("MSC")
                .Add("Sync Control")
                .Add("Load Control")
                .Add("Load Levels")
            End With
            Me.TreeView1.Nodes.Add("Module Monitoring")
            With Me.TreeView1.Nodes(1).Nodes
                .Add("Remote Control")
                .Add("Module Status")
                .Add("Electricity Display")
                .Add("Event Log and Module Info")
            End With
            Me.TreeView1.Nodes.Add("Module Calibrate")
            Me.TreeView1.Nodes(2).Nodes.Add("Date/Time and Accumulation")
            If PNodeIndex = 2 And ChildIndex = 1 Then
                Me.TreeView1.Nodes(2).Nodes.Add("Data Calibrate")
            End If
        End If
        ' EndUpdate sits outside the If, so it runs for every value of InitValue(1), including
        ' values that matched no branch.
        Me.TreeView1.EndUpdate()
    End Sub
    ''' <summary>
    ''' Rebuilds the tree for the 9580 variant. It uses the same three roots, the same language
    ''' values and the same calibration gating as the 9560 method. Any other InitValue(1) value
    ''' again leaves the tree untouched.
    ''' </summary>
    Public Sub HGM9000_9580()
        If Define.InitValue(1) = 0 Then
            Me.TreeView1.Nodes.Clear()
            Me.TreeView1.BeginUpdate()
            Me.TreeView1.Nodes.Add("模块配置")
            ' Eight groups are added instead of the 9560's fourteen. Mains, timer, scheduled run,
            ' scheduled not run, maintenance and alternative configuration are absent. "Gen" is
            ' still added but gets no children.
            With Me.TreeView1.Nodes(0).Nodes
                .Add("Module", "模块设置")
                .Add("Voltage", "供电电池电压")
                .Add("Gen", "母排设置")
                .Add("Switch", "开关设置")
                .Add("Input", "开关量输入口设置")
                .Add("Output", "继电器输出口设置")
                .Add("Sync", "同步设置")
                .Add("SyncAdjust", "同步校准")
            End With

            ' Output children match the 9560 tree one for one, so any page logic that works on
            ' positions under this group behaves the same for both variants.
            With Me.TreeView1.Nodes(0).Nodes("Output").Nodes
                .Add("继电器输出口设置")
                .Add("自定义组合输出1-2")
                .Add("自定义组合输出3-4")
                .Add("自定义组合输出5-6")
            End With
            With Me.TreeView1.Nodes(0).Nodes("Sync").Nodes
                .Add("同步检测")
                .Add("多机同步")
            End With
            ' Only two sync-calibration children are built, multi-unit communication and sync
            ' control. The load control and load level entries of the 9560 tree are left out.
            With Me.TreeView1.Nodes(0).Nodes("SyncAdjust").Nodes
                .Add("多机通讯")
                .Add("同步控制")
            End With
            Me.TreeView1.Nodes.Add("模块监控")
            With Me.TreeView1.Nodes(1).Nodes
                .Add("远程控制")
                .Add("模块状态")
                .Add("电量显示")
                .Add("历史记录及模块信息")
            End With
            Me.TreeView1.Nodes.Add("模块校准")
            ' Here the first calibration child is date/time only; the 9560 label also covers
            ' accumulated data.
            Me.TreeView1.Nodes(2).Nodes.Add("日期/时间")
            ' This is the same gate as in the 9560 method: the data calibration child appears only
            ' when PNodeIndex is 2 and ChildIndex is 1.
            If PNodeIndex = 2 And ChildIndex = 1 Then
                Me.TreeView1.Nodes(2).Nodes.Add("数据校准")
            End If
        ElseIf Define.InitValue(1) = 2 Then
            ' The traditional Chinese rebuild mirrors branch 0 of this method key for key. It
            ' differs only in labels, so structural edits must be repeated here.
            Me.TreeView1.Nodes.Clear()
            Me.TreeView1.BeginUpdate()
            Me.TreeView1.Nodes.Add("模塊配置")
            With Me.TreeView1.Nodes(0).Nodes
                .Add("Module", "模塊設置")
                .Add("Voltage", "供電電池電壓")
                .Add("Gen", "母排設置")
                .Add("Switch", "開關設置")
                .Add("Input", "開關量輸入口設置")
                .Add("Output", "繼電器輸出口設置")
                .Add("Sync", "同步設置")
                .Add("SyncAdjust", "同步校準")
            End With

            With Me.TreeView1.Nodes(0).Nodes("Output").Nodes
                .Add("繼電器輸出口設置")
                .Add("自定義組合輸出1-2")
                .Add("自定義組合輸出3-4")
                .Add("自定義組合輸出5-6")
            End With
            With Me.TreeView1.Nodes(0).Nodes("Sync").Nodes
                .Add("同步檢測")
                .Add("多機同步")
            End With
            With Me.TreeView1.Nodes(0).Nodes("SyncAdjust").Nodes
                .Add("多機通訊")
                .Add("同步控制")
            End With
            Me.TreeView1.Nodes.Add("模塊監控")
            With Me.TreeView1.Nodes(1).Nodes
                .Add("遠程控制")
                .Add("模塊狀態")
                .Add("電量顯示")
                .Add("歷史記錄及模塊信息")
            End With
            Me.TreeView1.Nodes.Add("模塊校準")
            Me.TreeView1.Nodes(2).Nodes.Add("日期/時間")
            If PNodeIndex = 2 And ChildIndex = 1 Then
                Me.TreeView1.Nodes(2).Nodes.Add("數據校準")
            End If
        ElseIf Define.InitValue(1) = 1 Then
            ' Because the alternative-configuration group is absent in this variant, no key in
            ' this English branch differs from its Chinese counterparts.
            Me.TreeView1.Nodes.Clear()
            Me.TreeView1.Nodes.Add("Module")
            With Me.TreeView1.Nodes(0).Nodes
                .Add("Module", "Module Settings")
                .Add("Voltage", "Battery Voltage")
                .Add("Gen", "Bus")
                .Add("Switch", "Switch")
                .Add("Input", "Digital Inputs")
                .Add("Output", "Relay Outputs")
                .Add("Sync", "Sync")
                .Add("SyncAdjust", "Sync Calibration")
            End With

            With Me.TreeView1.Nodes(0).Nodes("Output").Nodes
                .Add("Relay Outputs")
                .Add("User Defined Combined 1-2")
                .Add("User Defined Combined 3-4")
                .Add("User Defined Combined 5-6")
            End With
            With Me.TreeView1.Nodes(0).Nodes("Sync").Nodes
                .Add("Check Sync")
                .Add("Multi Sync")
            End With
            ' This follows the Chinese branches: only "MSC" and "Sync Control" are added under the
            ' sync-calibration key.
            With Me.TreeView1.Nodes(0).Nodes("SyncAdjust").Nodes
                .Add("MSC")
                .Add("Sync Control")
            End With
            Me.TreeView1.Nodes.Add("Module Monitoring")
            With Me.TreeView1.Nodes(1).Nodes
                .Add("Remote Control")
                .Add("Module Status")
                .Add("Electricity Display")
                .Add("Event Log and Module Info")
            End With
            Me.TreeView1.Nodes.Add("Module Calibrate")
            Me.TreeView1.Nodes(2).Nodes.Add("Date/Time")
            If PNodeIndex = 2 And ChildIndex = 1 Then
                Me.TreeView1.Nodes(2).Nodes.Add("Data Calibrate")
            End If
        End If
        ' This runs whichever branch was taken, and also when none was taken, ending the update
        ' started by BeginUpdate in either Chinese branch.
        Me.TreeView1.EndUpdate()
    End Sub
End Class
