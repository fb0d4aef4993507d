' Edits a block of synchronisation settings held in BigConfig_2400, along with checkbox states
' that readLevel and writeLevel exchange against BigConfig_5000 and BigConfig_5500. On load, the
' controls are captioned for the current language and filled from IndataValue by ReadValue, and
' Timer1 starts repainting each control's readout from ModValue while a connection is reported.
' Pressing a control's Set button puts its slider value in JZDataBuf and assigns a target address
' to WriteJZData. On close, and on re-enable when ReadValueFlag is False, WriteValue copies the
' checkbox and slider states back into the shared config objects. ReadSyncConfig is raised while
' the form is open and lowered when it closes.
Imports NorleNix.Common
Imports NorleNix.Common.ComCmd
Imports UserControl

''' <summary>
''' Each setting appears in four places that must stay aligned: its ConfigList index in ReadValue
''' and WriteValue, its display format in Timer1_Tick, and its offset from Addr_Config_Sync in the
''' click handler. The MyConAdjust numbers do not follow index order; for example, MyConAdjust11, 10
''' and 9 map to indices 41, 42 and 43.
''' </summary>
Public Class Frm_SyncCtrl


    Private Sub Frm_SyncCtrl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()

        ' QXShow gets the same three panels here and in Frm_SyncCtrl_EnabledChanged, so a change
        ' to this panel set must be made in both places.
        QXShow(Panel2, Panel11, Panel12)

        ' ReadValue runs before Timer1 starts, so the sliders already hold the stored IndataValue
        ' before the first readout refresh.
        ReadValue()
        Timer1.Enabled = True
        ' ReadSyncConfig is set True as the last load step and cleared in FormClosing, so it stays
        ' raised only while this form is open.
        NorleNix.Common.ComCmd.ReadSyncConfig = True
    End Sub
    ''' <summary>
    ''' This event fires on both enabling and disabling, but only the change to enabled does any
    ''' work.
    ''' </summary>
    Private Sub Frm_SyncCtrl_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Enabled = True Then
            QXShow(Panel2, Panel11, Panel12)
            ' ReadValueFlag sets the direction of the refresh. True reloads the controls from the
            ' config objects and drops any slider positions that were not stored. False pushes the
            ' current control states into the config objects instead.
            If ReadValueFlag = True Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub
    Private Sub Frm_SyncCtrl_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' WriteValue runs before the timer stops and the flag is cleared, so the shared config
        ' objects hold the form's last state once closing ends.
        WriteValue()

        ' Stopping Timer1 ends the readout refreshes for this form.
        Timer1.Enabled = False

        NorleNix.Common.ComCmd.ReadSyncConfig = False
    End Sub
    ''' <summary>
    ''' Copies stored values into the controls. Each checkbox pair reads the same BigConfig_2400
    ''' index with entry 95 of two tables: the even-numbered box, captioned Technician, against
    ''' BigConfig_5000, and the odd-numbered box, captioned Operator, against BigConfig_5500. One
    ''' Try covers every line and the Catch is empty, so an exception on any line leaves all later
    ''' controls at their previous values with no message.
    ''' </summary>
    Private Sub ReadValue()
        Try

            ' Rows are grouped by ConfigList index: 8, 14 and 17 for frequency, 41 and 44 for
            ' voltage, and 28, 29 and 32 for phase. WriteValue uses the same index and table pair
            ' for each checkbox.
            CheckBox2.Checked = readLevel(BigConfig_2400, 8, BigConfig_5000, 95)
            CheckBox1.Checked = readLevel(BigConfig_2400, 8, BigConfig_5500, 95)
            CheckBox4.Checked = readLevel(BigConfig_2400, 14, BigConfig_5000, 95)
            CheckBox3.Checked = readLevel(BigConfig_2400, 14, BigConfig_5500, 95)
            CheckBox6.Checked = readLevel(BigConfig_2400, 17, BigConfig_5000, 95)
            CheckBox5.Checked = readLevel(BigConfig_2400, 17, BigConfig_5500, 95)

            CheckBox8.Checked = readLevel(BigConfig_2400, 41, BigConfig_5000, 95)
            CheckBox7.Checked = readLevel(BigConfig_2400, 41, BigConfig_5500, 95)
            CheckBox10.Checked = readLevel(BigConfig_2400, 44, BigConfig_5000, 95)
            CheckBox9.Checked = readLevel(BigConfig_2400, 44, BigConfig_5500, 95)

            CheckBox12.Checked = readLevel(BigConfig_2400, 28, BigConfig_5000, 95)
            CheckBox11.Checked = readLevel(BigConfig_2400, 28, BigConfig_5500, 95)
            CheckBox14.Checked = readLevel(BigConfig_2400, 29, BigConfig_5000, 95)
            CheckBox13.Checked = readLevel(BigConfig_2400, 29, BigConfig_5500, 95)
            CheckBox16.Checked = readLevel(BigConfig_2400, 32, BigConfig_5000, 95)
            CheckBox15.Checked = readLevel(BigConfig_2400, 32, BigConfig_5500, 95)

            ' Sliders take IndataValue, while Timer1_Tick shows ModValue beside them, so a slider
            ' position and its readout come from different fields and can differ.
            MyConAdjust1.CTrackValue = BigConfig_2400.ConfigList(8).IndataValue
            MyConAdjust2.CTrackValue = BigConfig_2400.ConfigList(14).IndataValue
            MyConAdjust3.CTrackValue = BigConfig_2400.ConfigList(15).IndataValue
            MyConAdjust4.CTrackValue = BigConfig_2400.ConfigList(16).IndataValue
            MyConAdjust5.CTrackValue = BigConfig_2400.ConfigList(17).IndataValue
            MyConAdjust6.CTrackValue = BigConfig_2400.ConfigList(18).IndataValue
            MyConAdjust7.CTrackValue = BigConfig_2400.ConfigList(19).IndataValue
            MyConAdjust8.CTrackValue = BigConfig_2400.ConfigList(20).IndataValue

            ' In the voltage group, MyConAdjust11 down to 9 hold indices 41 to 43, and
            ' MyConAdjust15 down to 12 hold indices 44 to 47, the reverse of their numbering.
            MyConAdjust11.CTrackValue = BigConfig_2400.ConfigList(41).IndataValue
            MyConAdjust10.CTrackValue = BigConfig_2400.ConfigList(42).IndataValue
            MyConAdjust9.CTrackValue = BigConfig_2400.ConfigList(43).IndataValue
            MyConAdjust15.CTrackValue = BigConfig_2400.ConfigList(44).IndataValue
            MyConAdjust14.CTrackValue = BigConfig_2400.ConfigList(45).IndataValue
            MyConAdjust13.CTrackValue = BigConfig_2400.ConfigList(46).IndataValue
            MyConAdjust12.CTrackValue = BigConfig_2400.ConfigList(47).IndataValue

            ' In the phase group, MyConAdjust25 holds index 28, then MyConAdjust22 down to 16 hold
            ' indices 29 to 35.
            MyConAdjust25.CTrackValue = BigConfig_2400.ConfigList(28).IndataValue
            MyConAdjust22.CTrackValue = BigConfig_2400.ConfigList(29).IndataValue
            MyConAdjust21.CTrackValue = BigConfig_2400.ConfigList(30).IndataValue
            MyConAdjust20.CTrackValue = BigConfig_2400.ConfigList(31).IndataValue
            MyConAdjust19.CTrackValue = BigConfig_2400.ConfigList(32).IndataValue
            MyConAdjust18.CTrackValue = BigConfig_2400.ConfigList(33).IndataValue
            MyConAdjust17.CTrackValue = BigConfig_2400.ConfigList(34).IndataValue
            MyConAdjust16.CTrackValue = BigConfig_2400.ConfigList(35).IndataValue

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Mirror of ReadValue that stores control states back into the shared config objects. As in
    ''' ReadValue, a single empty Catch means a failure partway through leaves the remaining entries
    ''' unwritten without notice.
    ''' </summary>
    Private Sub WriteValue()
        Try
            ' Checkbox states are written only when UserQX equals 9. For any other value the
            ' checkboxes are ignored here, while the slider values below are always stored.
            If UserQX = 9 Then
                ' The arguments repeat the ReadValue pairing for the same checkbox, plus a
                ' trailing number. That number is 1 for indices 8 and 28, 3 for indices 14, 41 and
                ' 29, and 4 for indices 17, 44 and 32.
                writeLevel(BigConfig_2400, 8, BigConfig_5000, 95, CheckBox2.Checked, 1)
                writeLevel(BigConfig_2400, 8, BigConfig_5500, 95, CheckBox1.Checked, 1)
                writeLevel(BigConfig_2400, 14, BigConfig_5000, 95, CheckBox4.Checked, 3)
                writeLevel(BigConfig_2400, 14, BigConfig_5500, 95, CheckBox3.Checked, 3)
                writeLevel(BigConfig_2400, 17, BigConfig_5000, 95, CheckBox6.Checked, 4)
                writeLevel(BigConfig_2400, 17, BigConfig_5500, 95, CheckBox5.Checked, 4)

                writeLevel(BigConfig_2400, 41, BigConfig_5000, 95, CheckBox8.Checked, 3)
                writeLevel(BigConfig_2400, 41, BigConfig_5500, 95, CheckBox7.Checked, 3)
                writeLevel(BigConfig_2400, 44, BigConfig_5000, 95, CheckBox10.Checked, 4)
                writeLevel(BigConfig_2400, 44, BigConfig_5500, 95, CheckBox9.Checked, 4)

                writeLevel(BigConfig_2400, 28, BigConfig_5000, 95, CheckBox12.Checked, 1)
                writeLevel(BigConfig_2400, 28, BigConfig_5500, 95, CheckBox11.Checked, 1)
                writeLevel(BigConfig_2400, 29, BigConfig_5000, 95, CheckBox14.Checked, 3)
                writeLevel(BigConfig_2400, 29, BigConfig_5500, 95, CheckBox13.Checked, 3)
                writeLevel(BigConfig_2400, 32, BigConfig_5000, 95, CheckBox16.Checked, 4)
                writeLevel(BigConfig_2400, 32, BigConfig_5500, 95, CheckBox15.Checked, 4)
            End If

            ' Each slider must write to the same index its ReadValue line reads from; a mismatch
            ' would move values between settings.
            BigConfig_2400.ConfigList(8).IndataValue = MyConAdjust1.CTrackValue
            BigConfig_2400.ConfigList(14).IndataValue = MyConAdjust2.CTrackValue
            BigConfig_2400.ConfigList(15).IndataValue = MyConAdjust3.CTrackValue
            BigConfig_2400.ConfigList(16).IndataValue = MyConAdjust4.CTrackValue
            BigConfig_2400.ConfigList(17).IndataValue = MyConAdjust5.CTrackValue
            BigConfig_2400.ConfigList(18).IndataValue = MyConAdjust6.CTrackValue
            BigConfig_2400.ConfigList(19).IndataValue = MyConAdjust7.CTrackValue
            BigConfig_2400.ConfigList(20).IndataValue = MyConAdjust8.CTrackValue

            BigConfig_2400.ConfigList(41).IndataValue = MyConAdjust11.CTrackValue
            BigConfig_2400.ConfigList(42).IndataValue = MyConAdjust10.CTrackValue
            BigConfig_2400.ConfigList(43).IndataValue = MyConAdjust9.CTrackValue
            BigConfig_2400.ConfigList(44).IndataValue = MyConAdjust15.CTrackValue
            BigConfig_2400.ConfigList(45).IndataValue = MyConAdjust14.CTrackValue
            BigConfig_2400.ConfigList(46).IndataValue = MyConAdjust13.CTrackValue
            BigConfig_2400.ConfigList(47).IndataValue = MyConAdjust12.CTrackValue

            BigConfig_2400.ConfigList(28).IndataValue = MyConAdjust25.CTrackValue
            BigConfig_2400.ConfigList(29).IndataValue = MyConAdjust22.CTrackValue
            BigConfig_2400.ConfigList(30).IndataValue = MyConAdjust21.CTrackValue
            BigConfig_2400.ConfigList(31).IndataValue = MyConAdjust20.CTrackValue
            BigConfig_2400.ConfigList(32).IndataValue = MyConAdjust19.CTrackValue
            BigConfig_2400.ConfigList(33).IndataValue = MyConAdjust18.CTrackValue
            BigConfig_2400.ConfigList(34).IndataValue = MyConAdjust17.CTrackValue
            BigConfig_2400.ConfigList(35).IndataValue = MyConAdjust16.CTrackValue

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sets every caption from Language: simplified Chinese, traditional Chinese, or English for
    ''' any other value. All three branches assign the same controls, so a new control needs a
    ''' caption in each branch.
    ''' </summary>
    Public Sub Linguister()
        If Language = _Language.简体中文 Then
            CheckBox2.Text = "技术员"
            CheckBox4.Text = "技术员"
            CheckBox6.Text = "技术员"
            CheckBox8.Text = "技术员"
            CheckBox10.Text = "技术员"
            CheckBox12.Text = "技术员"
            CheckBox14.Text = "技术员"
            CheckBox16.Text = "技术员"

            CheckBox1.Text = "操作员"
            CheckBox3.Text = "操作员"
            CheckBox5.Text = "操作员"
            CheckBox7.Text = "操作员"
            CheckBox9.Text = "操作员"
            CheckBox11.Text = "操作员"
            CheckBox13.Text = "操作员"
            CheckBox15.Text = "操作员"

            ' GroupBox3, GroupBox5 and GroupBox8 title the frequency, voltage and phase sections,
            ' the same three groups that ReadValue and WriteValue use.
            GroupBox3.Text = "频率控制"
            GroupBox1.Text = "差频同步"
            MyConAdjust1.CName = "差频"
            MyConAdjust1.CBtnText = "设置"
            GroupBox2.Text = "GOV同步模拟量"
            MyConAdjust2.CName = "增益"
            MyConAdjust2.CBtnText = "设置"
            MyConAdjust3.CName = "稳定度"
            MyConAdjust3.CBtnText = "设置"
            MyConAdjust4.CName = "变化率"
            MyConAdjust4.CBtnText = "设置"
            GroupBox4.Text = "GOV同步继电器"
            MyConAdjust5.CName = "调节周期"
            MyConAdjust5.CBtnText = "设置"
            MyConAdjust6.CName = "最小脉冲"
            MyConAdjust6.CBtnText = "设置"
            MyConAdjust7.CName = "增益"
            MyConAdjust7.CBtnText = "设置"
            MyConAdjust8.CName = "不工作区"
            MyConAdjust8.CBtnText = "设置"

            GroupBox5.Text = "电压控制"
            GroupBox7.Text = "AVR同步模拟量"
            MyConAdjust11.CName = "增益"
            MyConAdjust11.CBtnText = "设置"
            MyConAdjust10.CName = "稳定度"
            MyConAdjust10.CBtnText = "设置"
            MyConAdjust9.CName = "变化率"
            MyConAdjust9.CBtnText = "设置"
            GroupBox6.Text = "AVR同步继电器"
            MyConAdjust15.CName = "调节周期"
            MyConAdjust15.CBtnText = "设置"
            MyConAdjust14.CName = "最小脉冲"
            MyConAdjust14.CBtnText = "设置"
            MyConAdjust13.CName = "增益"
            MyConAdjust13.CBtnText = "设置"
            MyConAdjust12.CName = "不工作区"
            MyConAdjust12.CBtnText = "设置"

            GroupBox8.Text = "相位控制"
            GroupBox9.Text = "相位稳定时间"
            MyConAdjust25.CName = "稳定时间"
            MyConAdjust25.CBtnText = "设置"
            GroupBox11.Text = "相位模拟量"
            MyConAdjust22.CName = "增益"
            MyConAdjust22.CBtnText = "设置"
            MyConAdjust21.CName = "稳定度"
            MyConAdjust21.CBtnText = "设置"
            MyConAdjust20.CName = "变化率"
            MyConAdjust20.CBtnText = "设置"

            GroupBox10.Text = "相位继电器"
            MyConAdjust19.CName = "调节周期"
            MyConAdjust19.CBtnText = "设置"
            MyConAdjust18.CName = "最小脉冲"
            MyConAdjust18.CBtnText = "设置"
            MyConAdjust17.CName = "增益"
            MyConAdjust17.CBtnText = "设置"
            MyConAdjust16.CName = "不工作区"
            MyConAdjust16.CBtnText = "设置"
        ElseIf Language = _Language.繁体中文 Then
            CheckBox2.Text = "技術員"
            CheckBox4.Text = "技術員"
            CheckBox6.Text = "技術員"
            CheckBox8.Text = "技術員"
            CheckBox10.Text = "技術員"
            CheckBox12.Text = "技術員"
            CheckBox14.Text = "技術員"
            CheckBox16.Text = "技術員"

            CheckBox1.Text = "操作員"
            CheckBox3.Text = "操作員"
            CheckBox5.Text = "操作員"
            CheckBox7.Text = "操作員"
            CheckBox9.Text = "操作員"
            CheckBox11.Text = "操作員"
            CheckBox13.Text = "操作員"
            CheckBox15.Text = "操作員"

            GroupBox3.Text = "頻率控制"
            GroupBox1.Text = "差頻同步"
            MyConAdjust1.CName = "差頻"
            MyConAdjust1.CBtnText = "設置"
            GroupBox2.Text = "GOV同步模擬量"
            MyConAdjust2.CName = "增益"
            MyConAdjust2.CBtnText = "設置"
            MyConAdjust3.CName = "穩定度"
            MyConAdjust3.CBtnText = "設置"
            MyConAdjust4.CName = "變化率"
            MyConAdjust4.CBtnText = "設置"
            GroupBox4.Text = "GOV同步繼電器"
            MyConAdjust5.CName = "調節周期"
            MyConAdjust5.CBtnText = "設置"
            MyConAdjust6.CName = "最小脉衝"
            MyConAdjust6.CBtnText = "設置"
            MyConAdjust7.CName = "增益"
            MyConAdjust7.CBtnText = "設置"
            MyConAdjust8.CName = "不工作區"
            MyConAdjust8.CBtnText = "設置"

            GroupBox5.Text = "電壓控制"
            GroupBox7.Text = "AVR同步模擬量"
            MyConAdjust11.CName = "增益"
            MyConAdjust11.CBtnText = "設置"
            MyConAdjust10.CName = "穩定度"
            MyConAdjust10.CBtnText = "設置"
            MyConAdjust9.CName = "變化率"
            MyConAdjust9.CBtnText = "設置"
            GroupBox6.Text = "AVR同步繼電器"
            MyConAdjust15.CName = "調節周期"
            MyConAdjust15.CBtnText = "設置"
            MyConAdjust14.CName = "最小脉衝"
            MyConAdjust14.CBtnText = "設置"
            MyConAdjust13.CName = "增益"
            MyConAdjust13.CBtnText = "設置"
            MyConAdjust12.CName = "不工作區"
            MyConAdjust12.CBtnText = "設置"

            GroupBox8.Text = "相位控制"
            GroupBox9.Text = "相位穩定時間"
            MyConAdjust25.CName = "穩定時間"
            MyConAdjust25.CBtnText = "設置"
            GroupBox11.Text = "相位模擬量"
            MyConAdjust22.CName = "增益"
            MyConAdjust22.CBtnText = "設置"
            MyConAdjust21.CName = "穩定度"
            MyConAdjust21.CBtnText = "設置"
            MyConAdjust20.CName = "變化率"
            MyConAdjust20.CBtnText = "設置"

            GroupBox10.Text = "相位繼電器"
            MyConAdjust19.CName = "調節周期"
            MyConAdjust19.CBtnText = "設置"
            MyConAdjust18.CName = "最小脉衝"
            MyConAdjust18.CBtnText = "設置"
            MyConAdjust17.CName = "增益"
            MyConAdjust17.CBtnText = "設置"
            MyConAdjust16.CName = "不工作區"
            MyConAdjust16.CBtnText = "設置"
        Else
            ' Even-numbered checkboxes are the Technician options and odd-numbered ones the
            ' Operator options. ReadValue and WriteValue pair them with BigConfig_5000 and
            ' BigConfig_5500 respectively.
            CheckBox2.Text = "Technician"
            CheckBox4.Text = "Technician"
            CheckBox6.Text = "Technician"
            CheckBox8.Text = "Technician"
            CheckBox10.Text = "Technician"
            CheckBox12.Text = "Technician"
            CheckBox14.Text = "Technician"
            CheckBox16.Text = "Technician"

            CheckBox1.Text = "Operator"
            CheckBox3.Text = "Operator"
            CheckBox5.Text = "Operator"
            CheckBox7.Text = "Operator"
            CheckBox9.Text = "Operator"
            CheckBox11.Text = "Operator"
            CheckBox13.Text = "Operator"
            CheckBox15.Text = "Operator"

            GroupBox3.Text = "Fre Control"
            GroupBox1.Text = "Difference Frequency Sync"
            MyConAdjust1.CName = "Difference Fre"
            MyConAdjust1.CBtnText = "Set"
            GroupBox2.Text = "GOV Sync Analog"
            MyConAdjust2.CName = "Gain"
            MyConAdjust2.CBtnText = "Set"
            MyConAdjust3.CName = "Stability"
            MyConAdjust3.CBtnText = "Set"
            MyConAdjust4.CName = "Change Rate"
            MyConAdjust4.CBtnText = "Set"
            GroupBox4.Text = "GOV Sync Relay"
            MyConAdjust5.CName = "Adjust Cycle"
            MyConAdjust5.CBtnText = "Set"
            MyConAdjust6.CName = "Pulse Min"
            MyConAdjust6.CBtnText = "Set"
            MyConAdjust7.CName = "Gain"
            MyConAdjust7.CBtnText = "Set"
            MyConAdjust8.CName = "Dead Band"
            MyConAdjust8.CBtnText = "Set"

            GroupBox5.Text = "Volt Control"
            GroupBox7.Text = "AVR Sync Analog"
            MyConAdjust11.CName = "Gain"
            MyConAdjust11.CBtnText = "Set"
            MyConAdjust10.CName = "Stability"
            MyConAdjust10.CBtnText = "Set"
            MyConAdjust9.CName = "Change Rate"
            MyConAdjust9.CBtnText = "Set"
            GroupBox6.Text = "AVR Sync Relay"
            MyConAdjust15.CName = "Adjust Cycle"
            MyConAdjust15.CBtnText = "Set"
            MyConAdjust14.CName = "Pulse Min"
            MyConAdjust14.CBtnText = "Set"
            MyConAdjust13.CName = "Gain"
            MyConAdjust13.CBtnText = "Set"
            MyConAdjust12.CName = "Dead Band"
            MyConAdjust12.CBtnText = "Set"

            GroupBox8.Text = "Phase Control"
            GroupBox9.Text = "Phase Stabilization"
            MyConAdjust25.CName = "Stabilization"
            MyConAdjust25.CBtnText = "Set"
            GroupBox11.Text = "Phase Analog"
            MyConAdjust22.CName = "Gain"
            MyConAdjust22.CBtnText = "Set"
            MyConAdjust21.CName = "Stability"
            MyConAdjust21.CBtnText = "Set"
            MyConAdjust20.CName = "Change Rate"
            MyConAdjust20.CBtnText = "Set"

            GroupBox10.Text = "Phase Relay"
            MyConAdjust19.CName = "Adjust Cycle"
            MyConAdjust19.CBtnText = "Set"
            MyConAdjust18.CName = "Pulse Min"
            MyConAdjust18.CBtnText = "Set"
            MyConAdjust17.CName = "Gain"
            MyConAdjust17.CBtnText = "Set"
            MyConAdjust16.CName = "Dead Band"
            MyConAdjust16.CBtnText = "Set"
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the readouts from ModValue on every tick. When no connection is reported, every
    ''' readout shows "---" so that old numbers are not left on screen.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Because = binds tighter than Or, this reads as MainConn Or (UsbConn = 1) Or (UsbConn =
        ' 3). Any other UsbConn value counts as disconnected unless MainConn is set.
        If MainConn Or UsbConn = 1 Or UsbConn = 3 Then

            ' Index 8 is stored in hundredths, so a ModValue of 250 displays as "2.50".
            MyConAdjust1.CShow = Format(BigConfig_2400.ConfigList(8).ModValue / 100, "0.00")
            ' Integer readouts go through CUInt, which rounds a fractional value to the nearest
            ' whole number, with halves going to the even neighbour, and cannot convert a negative
            ' value.
            MyConAdjust2.CShow = CStr(CUInt(BigConfig_2400.ConfigList(14).ModValue))
            MyConAdjust3.CShow = CStr(CUInt(BigConfig_2400.ConfigList(15).ModValue))
            MyConAdjust4.CShow = CStr(CUInt(BigConfig_2400.ConfigList(16).ModValue))
            MyConAdjust5.CShow = CStr(CUInt(BigConfig_2400.ConfigList(17).ModValue))
            MyConAdjust6.CShow = CStr(CUInt(BigConfig_2400.ConfigList(18).ModValue))
            MyConAdjust7.CShow = CStr(CUInt(BigConfig_2400.ConfigList(19).ModValue))
            ' Indices 20, 47, 28 and 35 are stored in tenths, so a ModValue of 35 displays as
            ' "3.5".
            MyConAdjust8.CShow = Format(BigConfig_2400.ConfigList(20).ModValue / 10, "0.0")

            MyConAdjust11.CShow = CStr(CUInt(BigConfig_2400.ConfigList(41).ModValue))
            MyConAdjust10.CShow = CStr(CUInt(BigConfig_2400.ConfigList(42).ModValue))
            MyConAdjust9.CShow = CStr(CUInt(BigConfig_2400.ConfigList(43).ModValue))
            MyConAdjust15.CShow = CStr(CUInt(BigConfig_2400.ConfigList(44).ModValue))
            MyConAdjust14.CShow = CStr(CUInt(BigConfig_2400.ConfigList(45).ModValue))
            MyConAdjust13.CShow = CStr(CUInt(BigConfig_2400.ConfigList(46).ModValue))
            MyConAdjust12.CShow = Format(BigConfig_2400.ConfigList(47).ModValue / 10, "0.0")

            MyConAdjust25.CShow = Format(BigConfig_2400.ConfigList(28).ModValue / 10, "0.0")
            MyConAdjust22.CShow = CStr(CUInt(BigConfig_2400.ConfigList(29).ModValue))
            MyConAdjust21.CShow = CStr(CUInt(BigConfig_2400.ConfigList(30).ModValue))
            MyConAdjust20.CShow = CStr(CUInt(BigConfig_2400.ConfigList(31).ModValue))
            MyConAdjust19.CShow = CStr(CUInt(BigConfig_2400.ConfigList(32).ModValue))
            MyConAdjust18.CShow = CStr(CUInt(BigConfig_2400.ConfigList(33).ModValue))
            MyConAdjust17.CShow = CStr(CUInt(BigConfig_2400.ConfigList(34).ModValue))
            MyConAdjust16.CShow = Format(BigConfig_2400.ConfigList(35).ModValue / 10, "0.0")
        Else
            MyConAdjust1.CShow = "---"
            MyConAdjust2.CShow = "---"
            MyConAdjust3.CShow = "---"
            MyConAdjust4.CShow = "---"
            MyConAdjust5.CShow = "---"
            MyConAdjust6.CShow = "---"
            MyConAdjust7.CShow = "---"
            MyConAdjust8.CShow = "---"

            MyConAdjust11.CShow = "---"
            MyConAdjust10.CShow = "---"
            MyConAdjust9.CShow = "---"
            MyConAdjust15.CShow = "---"
            MyConAdjust14.CShow = "---"
            MyConAdjust13.CShow = "---"
            MyConAdjust12.CShow = "---"

            MyConAdjust25.CShow = "---"
            MyConAdjust22.CShow = "---"
            MyConAdjust21.CShow = "---"
            MyConAdjust20.CShow = "---"
            MyConAdjust19.CShow = "---"
            MyConAdjust18.CShow = "---"
            MyConAdjust17.CShow = "---"
            MyConAdjust16.CShow = "---"

        End If
    End Sub
    ''' <summary>
    ''' One handler serves the Set button of all 23 MyConAdjust controls. It identifies the sender
    ''' by Name and maps it to an offset from Addr_Config_Sync that equals the ConfigList index the
    ''' same control uses in ReadValue; for example, MyConAdjust9 gives Addr_Config_Sync + 43.
    ''' </summary>
    Private Sub MyConAdjust1_myButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyConAdjust1.myButton1_Click, MyConAdjust2.myButton1_Click, MyConAdjust3.myButton1_Click, MyConAdjust4.myButton1_Click, MyConAdjust5.myButton1_Click, MyConAdjust6.myButton1_Click, MyConAdjust7.myButton1_Click, MyConAdjust8.myButton1_Click, MyConAdjust9.myButton1_Click, MyConAdjust10.myButton1_Click, MyConAdjust11.myButton1_Click, MyConAdjust12.myButton1_Click, MyConAdjust13.myButton1_Click, MyConAdjust14.myButton1_Click, MyConAdjust15.myButton1_Click, MyConAdjust16.myButton1_Click, MyConAdjust17.myButton1_Click, MyConAdjust18.myButton1_Click, MyConAdjust19.myButton1_Click, MyConAdjust20.myButton1_Click, MyConAdjust21.myButton1_Click, MyConAdjust22.myButton1_Click, MyConAdjust25.myButton1_Click
        ' sender is assigned to a MyConAdjust with no type check, which relies on the Handles list
        ' naming only MyConAdjust controls.
        Dim tmpMyAdjust As UserControl.MyConAdjust = sender

        ' JZDataBuf is resized to a single element and loaded before WriteJZData is assigned, so
        ' the value is already in place when the address is set. It carries CTrackValue as it is,
        ' not the scaled number shown in the readout.
        ReDim JZDataBuf(0)
        JZDataBuf(0) = tmpMyAdjust.CTrackValue
        Dim ComName As String = tmpMyAdjust.Name
        ' The match is by Name string. If no Case matches, the buffer has still been overwritten
        ' but no address is assigned.
        Select Case ComName
            ' The click assigns only the address. The IndataValue of this setting in
            ' BigConfig_2400 is updated later by WriteValue, not here.
            Case MyConAdjust1.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 8
            Case MyConAdjust2.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 14
            Case MyConAdjust3.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 15
            Case MyConAdjust4.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 16
            Case MyConAdjust5.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 17
            Case MyConAdjust6.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 18
            Case MyConAdjust7.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 19
            Case MyConAdjust8.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 20
            Case MyConAdjust11.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 41
            Case MyConAdjust10.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 42
            Case MyConAdjust9.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 43
            Case MyConAdjust15.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 44
            Case MyConAdjust14.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 45
            Case MyConAdjust13.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 46
            Case MyConAdjust12.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 47
            ' Phase offsets run from 28 to 35, starting at MyConAdjust25 and then going from
            ' MyConAdjust22 down to 16, in the same order as in ReadValue.
            Case MyConAdjust25.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 28
            Case MyConAdjust22.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 29
            Case MyConAdjust21.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 30
            Case MyConAdjust20.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 31
            Case MyConAdjust19.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 32
            Case MyConAdjust18.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 33
            Case MyConAdjust17.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 34
            Case MyConAdjust16.Name
                NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 35

        End Select
    End Sub

End Class
