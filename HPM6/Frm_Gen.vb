' Shows the alarm configuration held in BigConfig_1150 and lets the user edit it, with two
' alarm-level check boxes per alarm taken from BigConfig_5000 and BigConfig_5500. Load fills every
' combo box, applies language and permission panels, and only then calls ReadValue, which copies
' configuration values into check boxes, edit controls and combo boxes. Values go back through
' WriteValue on closing and when the form is re-enabled with ReadValueFlag False. The private
' readValueFailed flag ties these paths together, so controls left half-filled by a failed read
' are never written back.
Partial Public Class Frm_Gen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ReadValue fills CheckBox63 to CheckBox66 with the level flags for entries 121 and 126.
    ''' CheckBox4 takes entry 109 and is checked only when that value equals 1.
    ''' </summary>
    Friend WithEvents CheckBox66 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox65 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ReadValue sets this to False on entry and to True only in its Catch. FormClosing and
    ''' EnabledChanged both test it before calling WriteValue.
    ''' </summary>
    Private readValueFailed As Boolean

    ''' <summary>
    ''' The order matters. Every combo box must get its items before ReadValue sets SelectedIndex,
    ''' because an index at or past the item count throws and ends the read in its Catch.
    ''' </summary>
    Private Sub Frm_Gen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '初始化组合框
        AddComboItem(ComboBox3, ParaSet_HPM6.MainsType_C, ParaSet_HPM6.MainsType_TW, ParaSet_HPM6.MainsType_E)

        ' Action combos get the ActionAlarm lists and range combos get the ActionAlarmRange lists.
        ' ReadValue pairs one of each on a single packed entry, for example ComboBox2 and
        ' ComboBox1 on entry 104.
        AddComboItem(ComboBox2, ParaSet_HPM6.ActionAlarm_C, ParaSet_HPM6.ActionAlarm_TW, ParaSet_HPM6.ActionAlarm_E)
        AddComboItem(ComboBox10, ParaSet_HPM6.ActionAlarm_C, ParaSet_HPM6.ActionAlarm_TW, ParaSet_HPM6.ActionAlarm_E)
        ' ComboBox4 is the only combo given the same list in all three argument positions.
        ' ReadValue sets it from entry 108 with no byte split.
        AddComboItem(ComboBox4, ParaSet_HPM6.XiangXuSelect_C, ParaSet_HPM6.XiangXuSelect_C, ParaSet_HPM6.XiangXuSelect_C)
        AddComboItem(ComboBox6, ParaSet_HPM6.ActionAlarm_C, ParaSet_HPM6.ActionAlarm_TW, ParaSet_HPM6.ActionAlarm_E)
        AddComboItem(ComboBox8, ParaSet_HPM6.ActionAlarm_C, ParaSet_HPM6.ActionAlarm_TW, ParaSet_HPM6.ActionAlarm_E)

        AddComboItem(ComboBox12, ParaSet_HPM6.ActionAlarm_C, ParaSet_HPM6.ActionAlarm_TW, ParaSet_HPM6.ActionAlarm_E)
        AddComboItem(ComboBox14, ParaSet_HPM6.ActionAlarm_C, ParaSet_HPM6.ActionAlarm_TW, ParaSet_HPM6.ActionAlarm_E)

        ' These are the range combos. ReadValue gives each one the high byte of the entry whose
        ' low byte goes to its paired action combo.
        AddComboItem(ComboBox5, ParaSet_HPM6.ActionAlarmRange_C, ParaSet_HPM6.ActionAlarmRange_TW, ParaSet_HPM6.ActionAlarmRange_E)
        AddComboItem(ComboBox7, ParaSet_HPM6.ActionAlarmRange_C, ParaSet_HPM6.ActionAlarmRange_TW, ParaSet_HPM6.ActionAlarmRange_E)
        AddComboItem(ComboBox9, ParaSet_HPM6.ActionAlarmRange_C, ParaSet_HPM6.ActionAlarmRange_TW, ParaSet_HPM6.ActionAlarmRange_E)
        AddComboItem(ComboBox1, ParaSet_HPM6.ActionAlarmRange_C, ParaSet_HPM6.ActionAlarmRange_TW, ParaSet_HPM6.ActionAlarmRange_E)
        AddComboItem(ComboBox11, ParaSet_HPM6.ActionAlarmRange_C, ParaSet_HPM6.ActionAlarmRange_TW, ParaSet_HPM6.ActionAlarmRange_E)
        AddComboItem(ComboBox13, ParaSet_HPM6.ActionAlarmRange_C, ParaSet_HPM6.ActionAlarmRange_TW, ParaSet_HPM6.ActionAlarmRange_E)
        AddComboItem(ComboBox16, ParaSet_HPM6.ActionAlarm_C, ParaSet_HPM6.ActionAlarm_TW, ParaSet_HPM6.ActionAlarm_E)
        AddComboItem(ComboBox18, ParaSet_HPM6.ActionAlarm_C, ParaSet_HPM6.ActionAlarm_TW, ParaSet_HPM6.ActionAlarm_E)

        AddComboItem(ComboBox15, ParaSet_HPM6.ActionAlarmRange_C, ParaSet_HPM6.ActionAlarmRange_TW, ParaSet_HPM6.ActionAlarmRange_E)
        AddComboItem(ComboBox17, ParaSet_HPM6.ActionAlarmRange_C, ParaSet_HPM6.ActionAlarmRange_TW, ParaSet_HPM6.ActionAlarmRange_E)
        '多国语言设置
        Linguister()
        '密码改变
        QXShow(Me.Panel2, Me.Panel10, Me.Panel11)
        '读取数值
        ReadValue()
    End Sub

    ''' <summary>
    ''' Values are written back on every close, whatever the close reason, unless the last
    ''' ReadValue failed. They are written even if another handler later cancels the close.
    ''' </summary>
    Private Sub Frm_Gen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Not readValueFailed Then WriteValue()
    End Sub

    ''' <summary>
    ''' This runs only when the form becomes enabled; disabling it does nothing. Permissions are
    ''' applied to the panels first. Then ReadValueFlag picks the direction: True reloads the
    ''' controls from the configuration, False writes the controls back unless the last ReadValue
    ''' failed.
    ''' </summary>
    Private Sub Frm_Gen_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        If (Me.Enabled = True) Then
            QXShow(Me.Panel2, Me.Panel10, Me.Panel11)
            ' ReadValue's Catch clears ReadValueFlag, so after a failed read the next enable takes
            ' the ElseIf branch. That branch still skips WriteValue until a later ReadValue
            ' succeeds.
            If ReadValueFlag Then
                ReadValue()
            ElseIf Not readValueFailed Then
                WriteValue()
            End If
        End If
    End Sub

    Private Sub ReadValue()
        ' An exception on any line ends the method, and every later control keeps what it showed
        ' before, so the failure is reported and WriteValue is skipped until a later ReadValue
        ' succeeds. Line order decides which controls still get filled.
        readValueFailed = False
        Try
            '告警使能复选框
            CheckBox20.Checked = readLevel(BigConfig_1150, 0, BigConfig_5000, 11) '过压保护
            CheckBox19.Checked = readLevel(BigConfig_1150, 0, BigConfig_5500, 11) '过压保护

            CheckBox16.Checked = readLevel(BigConfig_1150, 1, BigConfig_5000, 11) '低压保护
            CheckBox15.Checked = readLevel(BigConfig_1150, 1, BigConfig_5500, 11) '低压保护

            CheckBox18.Checked = readLevel(BigConfig_1150, 2, BigConfig_5000, 11) '低压保护
            CheckBox17.Checked = readLevel(BigConfig_1150, 2, BigConfig_5500, 11) '低压保护

            CheckBox52.Checked = readLevel(BigConfig_1150, 3, BigConfig_5000, 11) '频率告警
            CheckBox51.Checked = readLevel(BigConfig_1150, 3, BigConfig_5500, 11) '频率告警

            CheckBox22.Checked = readLevel(BigConfig_1150, 4, BigConfig_5000, 11) '逆相序
            CheckBox21.Checked = readLevel(BigConfig_1150, 4, BigConfig_5500, 11) '逆相序

            CheckBox24.Checked = readLevel(BigConfig_1150, 5, BigConfig_5000, 11) '电源过流
            CheckBox23.Checked = readLevel(BigConfig_1150, 5, BigConfig_5500, 11) '电源过流

            CheckBox26.Checked = readLevel(BigConfig_1150, 6, BigConfig_5000, 11) '负载过流
            CheckBox25.Checked = readLevel(BigConfig_1150, 6, BigConfig_5500, 11) '负载过流

            CheckBox54.Checked = readLevel(BigConfig_1150, 7, BigConfig_5000, 11) '定时关机
            CheckBox53.Checked = readLevel(BigConfig_1150, 7, BigConfig_5500, 11) '定时关机

            CheckBox56.Checked = readLevel(BigConfig_1150, 8, BigConfig_5000, 11) '定时休眠
            CheckBox55.Checked = readLevel(BigConfig_1150, 8, BigConfig_5500, 11) '定时休眠

            CheckBox28.Checked = readLevel(BigConfig_1150, 9, BigConfig_5000, 11) '输出短路保护 x0421
            CheckBox27.Checked = readLevel(BigConfig_1150, 9, BigConfig_5500, 11) '输出短路保护 x0421

            CheckBox30.Checked = readLevel(BigConfig_1150, 102, BigConfig_5000, 11) '市电失/欠相
            CheckBox29.Checked = readLevel(BigConfig_1150, 102, BigConfig_5500, 11) '市电失/欠相

            CheckBox32.Checked = readLevel(BigConfig_1150, 105, BigConfig_5000, 11) '电源模块故障
            CheckBox31.Checked = readLevel(BigConfig_1150, 105, BigConfig_5500, 11) '电源模块故障

            CheckBox34.Checked = readLevel(BigConfig_1150, 108, BigConfig_5000, 11) '软启动失败
            CheckBox33.Checked = readLevel(BigConfig_1150, 108, BigConfig_5500, 11) '软启动失败

            CheckBox36.Checked = readLevel(BigConfig_1150, 109, BigConfig_5000, 11) 'EEP读失败
            CheckBox35.Checked = readLevel(BigConfig_1150, 109, BigConfig_5500, 11) 'EEP读失败

            CheckBox38.Checked = readLevel(BigConfig_1150, 110, BigConfig_5000, 11) 'EEP写失败
            CheckBox37.Checked = readLevel(BigConfig_1150, 110, BigConfig_5500, 11) 'EEP写失败

            CheckBox39.Checked = readLevel(BigConfig_1150, 115, BigConfig_5000, 11) 'HWL故障
            CheckBox40.Checked = readLevel(BigConfig_1150, 115, BigConfig_5500, 11) 'HWL故障

            CheckBox48.Checked = readLevel(BigConfig_1150, 92, BigConfig_5000, 11) 'BYPASS高温
            CheckBox47.Checked = readLevel(BigConfig_1150, 92, BigConfig_5500, 11) 'BYPASS高温

            CheckBox50.Checked = readLevel(BigConfig_1150, 97, BigConfig_5000, 11)  'BYPASS低温
            CheckBox49.Checked = readLevel(BigConfig_1150, 97, BigConfig_5500, 11)  'BYPASS低温


            CheckBox63.Checked = readLevel(BigConfig_1150, 121, BigConfig_5000, 11) 'BYPASS过流
            CheckBox64.Checked = readLevel(BigConfig_1150, 121, BigConfig_5500, 11) 'BYPASS过流

            CheckBox65.Checked = readLevel(BigConfig_1150, 126, BigConfig_5000, 11) 'BYPASS过载
            CheckBox66.Checked = readLevel(BigConfig_1150, 126, BigConfig_5500, 11) 'BYPASS过载

            'X0400
            ComboBox3.SelectedIndex = BigConfig_1150.ConfigList(0).IndataValue '用电标准

            ' Entries 1 to 11 each feed one control. The indexes do not follow line order (8 comes
            ' before 6 and 7), so when moving a line, keep its index rather than its position.
            EditConfig_0.CValue = BigConfig_1150.ConfigList(1).IndataValue '过压保护阈値 X0402
            EditConfig_4.CValue = BigConfig_1150.ConfigList(2).IndataValue '低压保护阈値 X0404
            EditConfig_21.CValue = BigConfig_1150.ConfigList(3).IndataValue '频率告警 X0409
            EditConfig_5.CValue = BigConfig_1150.ConfigList(4).IndataValue '电源过流阈値 X0406
            EditConfig_6.CValue = BigConfig_1150.ConfigList(5).IndataValue '负载过流阈値 X0407
            EditConfig_23.CValue = BigConfig_1150.ConfigList(8).IndataValue '软启动失败时间 X040A

            EditConfig_9.CValue = BigConfig_1150.ConfigList(6).IndataValue '输出短路保护次数 X040A
            EditConfig_22.CValue = BigConfig_1150.ConfigList(7).IndataValue '输出短路保护使能 X040B
            '告警使能复选框
            CheckBox3.Checked = IIf(BigConfig_1150.ConfigList(9).IndataValue = 1, True, False) '告警输出极性选择
            EditConfig_8.CValue = BigConfig_1150.ConfigList(10).IndataValue '高温软启动
            EditConfig_7.CValue = BigConfig_1150.ConfigList(11).IndataValue '低温软启动

            '市电失/欠相
            CheckBox1.Checked = getEnableInfo(BigConfig_1150.ConfigList(102).IndataValue, 0) 'X0466
            CheckBox11.Checked = getEnableInfo(BigConfig_1150.ConfigList(102).IndataValue, 1)
            CheckBox2.Checked = getEnableInfo(BigConfig_1150.ConfigList(102).IndataValue, 2)
            'X0467
            EditConfig_3.CValue = BigConfig_1150.ConfigList(103).IndataValue '确认时间
            ' The packed entry holds the action in its low byte and the range in its high byte.
            ' For a value of 515, 515 Mod 256 = 3 selects action index 3 and 515 >> 8 = 2 selects
            ' range index 2.
            ComboBox2.SelectedIndex = BigConfig_1150.ConfigList(104).IndataValue Mod 256 '动作
            ComboBox1.SelectedIndex = BigConfig_1150.ConfigList(104).IndataValue >> 8 '范围数

            '电源模块故障
            'X0468
            CheckBox12.Checked = getEnableInfo(BigConfig_1150.ConfigList(105).IndataValue, 0)
            CheckBox14.Checked = getEnableInfo(BigConfig_1150.ConfigList(105).IndataValue, 1)
            CheckBox13.Checked = getEnableInfo(BigConfig_1150.ConfigList(105).IndataValue, 2)
            'X0469
            EditConfig_17.CValue = BigConfig_1150.ConfigList(106).IndataValue '确认时间
            ComboBox10.SelectedIndex = BigConfig_1150.ConfigList(107).IndataValue Mod 256 '动作
            ComboBox9.SelectedIndex = BigConfig_1150.ConfigList(107).IndataValue >> 8 '范围数

            ' Entry 108 is read whole into ComboBox4, while its level flags come from the
            ' readLevel pair with index 108.
            ComboBox4.SelectedIndex = BigConfig_1150.ConfigList(108).IndataValue
            CheckBox4.Checked = IIf(BigConfig_1150.ConfigList(109).IndataValue = 1, True, False) '告警输出极性选择X046D

            ' This starts the five-entry layout that the groups at 110, 115, 92, 97, 121 and 126
            ' all use. Entry n is the enable value, n+1 to n+3 are the confirm, recovery and
            ' suppress times, and n+4 is the packed action and range.
            CheckBox5.Checked = getEnableInfo(BigConfig_1150.ConfigList(110).IndataValue, 0)
            CheckBox7.Checked = getEnableInfo(BigConfig_1150.ConfigList(110).IndataValue, 1)
            CheckBox6.Checked = getEnableInfo(BigConfig_1150.ConfigList(110).IndataValue, 2)

            EditConfig_11.CValue = BigConfig_1150.ConfigList(111).IndataValue '确认时间
            EditConfig_2.CValue = BigConfig_1150.ConfigList(112).IndataValue '恢复延时
            EditConfig_10.CValue = BigConfig_1150.ConfigList(113).IndataValue '抑制时间
            ComboBox6.SelectedIndex = BigConfig_1150.ConfigList(114).IndataValue Mod 256  '动作
            ComboBox5.SelectedIndex = BigConfig_1150.ConfigList(114).IndataValue >> 8 '范围数

            ' The group at 115 uses entries 116 to 119, with ComboBox8 as action and ComboBox7 as
            ' range.
            CheckBox8.Checked = getEnableInfo(BigConfig_1150.ConfigList(115).IndataValue, 0)
            CheckBox10.Checked = getEnableInfo(BigConfig_1150.ConfigList(115).IndataValue, 1)
            CheckBox9.Checked = getEnableInfo(BigConfig_1150.ConfigList(115).IndataValue, 2)

            EditConfig_14.CValue = BigConfig_1150.ConfigList(116).IndataValue '确认时间
            EditConfig_12.CValue = BigConfig_1150.ConfigList(117).IndataValue '恢复延时
            EditConfig_13.CValue = BigConfig_1150.ConfigList(118).IndataValue '抑制时间
            ComboBox8.SelectedIndex = BigConfig_1150.ConfigList(119).IndataValue Mod 256  '动作
            ComboBox7.SelectedIndex = BigConfig_1150.ConfigList(119).IndataValue >> 8 '范围数

            'BYPASS高温
            CheckBox41.Checked = getEnableInfo(BigConfig_1150.ConfigList(92).IndataValue, 0)
            CheckBox43.Checked = getEnableInfo(BigConfig_1150.ConfigList(92).IndataValue, 1)
            CheckBox42.Checked = getEnableInfo(BigConfig_1150.ConfigList(92).IndataValue, 2)

            EditConfig_16.CValue = BigConfig_1150.ConfigList(93).IndataValue '确认时间
            EditConfig_1.CValue = BigConfig_1150.ConfigList(94).IndataValue '恢复延时
            EditConfig_15.CValue = BigConfig_1150.ConfigList(95).IndataValue '抑制时间
            ComboBox12.SelectedIndex = BigConfig_1150.ConfigList(96).IndataValue Mod 256  '动作
            ComboBox11.SelectedIndex = BigConfig_1150.ConfigList(96).IndataValue >> 8 '范围数

            'BYPASS低温
            CheckBox44.Checked = getEnableInfo(BigConfig_1150.ConfigList(97).IndataValue, 0)
            CheckBox46.Checked = getEnableInfo(BigConfig_1150.ConfigList(97).IndataValue, 1)
            CheckBox45.Checked = getEnableInfo(BigConfig_1150.ConfigList(97).IndataValue, 2)

            EditConfig_20.CValue = BigConfig_1150.ConfigList(98).IndataValue '确认时间
            EditConfig_18.CValue = BigConfig_1150.ConfigList(99).IndataValue '恢复延时
            EditConfig_19.CValue = BigConfig_1150.ConfigList(100).IndataValue '抑制时间
            ComboBox14.SelectedIndex = BigConfig_1150.ConfigList(101).IndataValue Mod 256  '动作
            ComboBox13.SelectedIndex = BigConfig_1150.ConfigList(101).IndataValue >> 8 '范围数

            'BYPASS过流
            CheckBox57.Checked = getEnableInfo(BigConfig_1150.ConfigList(121).IndataValue, 0)
            CheckBox59.Checked = getEnableInfo(BigConfig_1150.ConfigList(121).IndataValue, 1)
            CheckBox58.Checked = getEnableInfo(BigConfig_1150.ConfigList(121).IndataValue, 2)

            EditConfig_26.CValue = BigConfig_1150.ConfigList(122).IndataValue '确认时间
            EditConfig_24.CValue = BigConfig_1150.ConfigList(123).IndataValue '恢复延时
            EditConfig_25.CValue = BigConfig_1150.ConfigList(124).IndataValue '抑制时间
            ComboBox16.SelectedIndex = BigConfig_1150.ConfigList(125).IndataValue Mod 256  '动作
            ComboBox15.SelectedIndex = BigConfig_1150.ConfigList(125).IndataValue >> 8 '范围数

            'BYPASS过载
            CheckBox60.Checked = getEnableInfo(BigConfig_1150.ConfigList(126).IndataValue, 0)
            CheckBox62.Checked = getEnableInfo(BigConfig_1150.ConfigList(126).IndataValue, 1)
            CheckBox61.Checked = getEnableInfo(BigConfig_1150.ConfigList(126).IndataValue, 2)

            EditConfig_29.CValue = BigConfig_1150.ConfigList(127).IndataValue '确认时间
            EditConfig_27.CValue = BigConfig_1150.ConfigList(128).IndataValue '恢复延时
            EditConfig_28.CValue = BigConfig_1150.ConfigList(129).IndataValue '抑制时间
            ComboBox18.SelectedIndex = BigConfig_1150.ConfigList(130).IndataValue Mod 256  '动作
            ' The read only counts as complete once this line is reached without an exception. A
            ' value out of range on any earlier combo line leaves this group unread.
            ComboBox17.SelectedIndex = BigConfig_1150.ConfigList(130).IndataValue >> 8 '范围数

        Catch ex As Exception
            ' WriteValue stays blocked until a later ReadValue finishes without an exception, so
            ' controls that were only partly refreshed are never saved.
            readValueFailed = True
            ' The reload ends here: under Mono, closing the box enables the page again,
            ' which would read and fail again without end.
            ReadValueFlag = False
            ' The message gives only the form's title. The exception text is not shown, and
            ' readLevel or getEnableInfo failures look the same as a bad SelectedIndex.
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

End Class
