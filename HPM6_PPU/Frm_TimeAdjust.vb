' Defines the module date/time and accumulator settings form: it sets all captions for the
' selected language and toggles the shared ComCmd.ReadJZData flag for as long as the form is open.
' Load runs Linguister first, then raises the flag, starts Timer1 and seeds both date pickers with
' the PC clock. FormClosed clears the flag again, so the flag's lifetime matches the form's. The
' only state shared with other code is ComCmd.ReadJZData and the global Language value read by
' Linguister.
Imports NorleNix.Common

Partial Public Class Frm_TimeAdjust
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers attach to these controls through Handles clauses; the fields are
    ''' public, so other code can reach the controls directly.
    ''' </summary>
    Public WithEvents _Label68_1 As System.Windows.Forms.Label
	Public WithEvents _Frame2_90 As System.Windows.Forms.GroupBox
    Public WithEvents _Label68_2 As System.Windows.Forms.Label
    Public WithEvents Date_Label As System.Windows.Forms.Label
	Public WithEvents _Label68_4 As System.Windows.Forms.Label
    Public WithEvents Time_Label As System.Windows.Forms.Label
    Public WithEvents Button6 As System.Windows.Forms.Button
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Button12 As System.Windows.Forms.Button
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Button14 As System.Windows.Forms.Button
    Public WithEvents Button13 As System.Windows.Forms.Button
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Button16 As System.Windows.Forms.Button
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Button18 As System.Windows.Forms.Button
    Public WithEvents Button19 As System.Windows.Forms.Button
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents Label55 As System.Windows.Forms.Label

    ''' <summary>
    ''' Closing by any route resets the flag that Load raised, so it does not stay True after the
    ''' form is gone.
    ''' </summary>
    Private Sub Frm_TimeAdjust_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ComCmd.ReadJZData = False
    End Sub

    ''' <summary>
    ''' Captions are applied first, then the flag is raised and Timer1 is enabled.
    ''' </summary>
    Private Sub Frm_TimeAdjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ComCmd.ReadJZData = True
        Timer1.Enabled = True
        ' Both pickers are seeded with the current PC date and time as starting values. Now is
        ' read once for each picker, so the two values can differ by a few ticks.
        DateTimePicker1.Value = Now
        DateTimePicker2.Value = Now
    End Sub

    ''' <summary>
    ''' Picks one caption set from the global Language value. Only the two Chinese enum members get
    ''' Chinese text; any other value, including ones added later, falls into the English branch.
    ''' Each branch assigns the same controls independently, so their order inside a branch does not
    ''' matter. A new control needs a caption in all three branches, or it keeps its designer text
    ''' in the languages that were skipped.
    ''' </summary>
    Sub Linguister()
        If Language = _Language.简体中文 Then
            Groupbox2.Text = "日期/时间"
            _Frame2_88.Text = "设置模块日期/时间"
            _Label68_0.Text = "日期"
            _Label68_1.Text = "时间"
            TimeSet_Command.Text = "设置"
            PCTime_Command.Text = "与电脑时间同步"
            _Frame2_90.Text = "当前模块"
            ' The yyyy-mm-dd and hh:mm:ss patterns are caption text only; nothing in this class
            ' formats Date_Label or Time_Label.
            _Label68_2.Text = "模块日期(yyyy-mm-dd)"
            _Label68_4.Text = "模块时间(hh:mm:ss)"
            Groupbox3.Text = "累计运行"
            GroupBox1.Text = "时间"
            Label1.Text = "小时"
            Label2.Text = "合闸次数"
            RuntimeSet_Command.Text = "设置"
            Label8.Text = "开机次数"
            RunNumSet_Command.Text = "设置"
            Button6.Text = "设置"
            _Frame2_94.Text = "当前模块"
            _Label66_7.Text = "累计运行时间"
            _Label66_8.Text = "累计开机次数"
            Label12.Text = "累计合闸次数"
            Groupbox4.Text = "累计电能"
            Label9.Text = "有功电能"
            RunEnergySet_Command.Text = "设置"
            GroupBox5.Text = "当前模块"
            _Label66_10.Text = "有功电能"
            Button2.Text = "设置"
            Button3.Text = "设置"
            Label11.Text = "无功电能"
            Label4.Text = "无功电能"
            Label10.Text = "视在电能"
            Label6.Text = "视在电能"

            ' Captions for the user accumulator A group: hours, start count, close count and the
            ' three energy totals. Each value has a paired Set button.
            GroupBox7.Text = "用户累计A"
            GroupBox9.Text = "时间"
            Label18.Text = "小时"
            Button8.Text = "设置"
            Label17.Text = "开机次数"
            Button7.Text = "设置"
            Label31.Text = "合闸次数"
            Button12.Text = "设置"
            Label20.Text = "有功电能"
            Button9.Text = "设置"
            Label22.Text = "累计运行时间"
            Label33.Text = "累计合闸次数"
            Label21.Text = "累计开机次数"
            Label23.Text = "有功电能"
            Label35.Text = "无功电能"
            Label36.Text = "视在电能"
            Button13.Text = "设置"
            Button14.Text = "设置"
            Label38.Text = "无功电能"
            Label40.Text = "视在电能"

            ' Captions for the user accumulator B group, which mirrors group A control for
            ' control.
            GroupBox6.Text = "用户累计B"
            GroupBox11.Text = "时间"
            Label32.Text = "小时"
            Button10.Text = "设置"
            Label25.Text = "开机次数"
            Button5.Text = "设置"
            Label44.Text = "合闸次数"
            Button16.Text = "设置"
            Label24.Text = "有功电能"
            Button4.Text = "设置"
            Label28.Text = "累计运行时间"
            Label45.Text = "累计合闸次数"
            Label29.Text = "累计开机次数"
            Label30.Text = "有功电能"
            Label49.Text = "无功电能"
            Label48.Text = "视在电能"
            Button19.Text = "设置"
            Button18.Text = "设置"
            Label54.Text = "无功电能"
            Label52.Text = "视在电能"
        ElseIf Language = _Language.繁体中文 Then
            ' Traditional Chinese branch: it has the same assignments as the simplified branch
            ' with the characters converted. Only the order of a few independent lines differs,
            ' for example Label21 and Label33.
            Groupbox2.Text = "日期/時間"
            _Frame2_88.Text = "設置模塊日期/時間"
            _Label68_0.Text = "日期"
            _Label68_1.Text = "時間"
            TimeSet_Command.Text = "設置"
            PCTime_Command.Text = "與電腦時間同步"
            _Frame2_90.Text = "當前模塊"
            _Label68_2.Text = "模塊日期(yyyy-mm-dd)"
            _Label68_4.Text = "模塊時間(hh:mm:ss)"
            Groupbox3.Text = "累計運行"
            GroupBox1.Text = "時間"
            Label1.Text = "小時"
            Label2.Text = "合閘次數"
            RuntimeSet_Command.Text = "設置"
            Label8.Text = "開機次數"
            RunNumSet_Command.Text = "設置"
            Button6.Text = "設置"
            _Frame2_94.Text = "當前模塊"
            _Label66_7.Text = "累計運行時間"
            _Label66_8.Text = "累計開機次數"
            Label12.Text = "累計合閘次數"
            Groupbox4.Text = "累計電能"
            Label9.Text = "有功電能"
            RunEnergySet_Command.Text = "設置"
            GroupBox5.Text = "當前模塊"
            _Label66_10.Text = "有功電能"
            Button2.Text = "設置"
            Button3.Text = "設置"
            Label11.Text = "無功電能"
            Label4.Text = "無功電能"
            Label10.Text = "視在電能"
            Label6.Text = "視在電能"

            GroupBox7.Text = "用戶累計A"
            GroupBox9.Text = "時間"
            Label18.Text = "小時"
            Button8.Text = "設置"
            Label17.Text = "開機次數"
            Button7.Text = "設置"
            Label31.Text = "合閘次數"
            Button12.Text = "設置"
            Label20.Text = "有功電能"
            Button9.Text = "設置"
            Label22.Text = "累計運行時間"
            ' These two assignments are swapped compared with the simplified branch. The labels
            ' are independent, so the result is the same.
            Label21.Text = "累計開機次數"
            Label33.Text = "累計合閘次數"
            Label23.Text = "有功電能"
            Label35.Text = "無功電能"
            Label36.Text = "視在電能"
            Button13.Text = "設置"
            Button14.Text = "設置"
            Label38.Text = "無功電能"
            Label40.Text = "視在電能"

            GroupBox6.Text = "用戶累計B"
            GroupBox11.Text = "時間"
            Label32.Text = "小時"
            Button10.Text = "設置"
            Label25.Text = "開機次數"
            Button5.Text = "設置"
            Label44.Text = "合閘次數"
            Button16.Text = "設置"
            Label24.Text = "有功電能"
            Button4.Text = "設置"
            Label28.Text = "累計運行時間"
            Label29.Text = "累計開機次數"
            Label45.Text = "累計合閘次數"
            Label30.Text = "有功電能"
            Label49.Text = "無功電能"
            Label48.Text = "視在電能"

            ' Button19 and Button18 are set after the blank line, but they still belong to the
            ' accumulator B group.
            Button19.Text = "設置"
            Button18.Text = "設置"
            Label54.Text = "無功電能"
            Label52.Text = "視在電能"
        Else
            Groupbox2.Text = "Date/Time"
            _Frame2_88.Text = "Set Value"
            _Label68_0.Text = "Date"
            _Label68_1.Text = "Time"
            TimeSet_Command.Text = "Set"
            PCTime_Command.Text = "Use PC Time"
            _Frame2_90.Text = "Current Module"
            _Label68_2.Text = "Date(yyyy-mm-dd)"
            _Label68_4.Text = "Time(hh:mm:ss)"
            ' In English, energy labels such as Label9 show a unit (kWh, kvarh, kVAh) instead of a
            ' descriptive name, so these labels can be shorter here than in the Chinese branches.
            Groupbox3.Text = "Engine Run"
            GroupBox1.Text = "Time"
            Label1.Text = "hours"
            Label2.Text = "Close Time"
            RuntimeSet_Command.Text = "Set"
            Label8.Text = "Start Times"
            RunNumSet_Command.Text = "Set"
            Button6.Text = "Set"
            _Frame2_94.Text = "Current Module"
            _Label66_7.Text = "Total Run Time"
            _Label66_8.Text = "Total Start Times"
            Label12.Text = "Total Colse Times"
            Groupbox4.Text = "Total Energy"
            Label9.Text = "kWh"
            RunEnergySet_Command.Text = "Set"
            GroupBox5.Text = "Current Module"
            _Label66_10.Text = "kWh"
            Button2.Text = "Set"
            Button3.Text = "Set"
            Label11.Text = "kvarh"
            Label4.Text = "kvarh"
            Label10.Text = "kVAh"
            Label6.Text = "kVAh"

            ' English captions for accumulator A; the same controls as in the Chinese A block.
            GroupBox7.Text = "Total A"
            GroupBox9.Text = "Time"
            Label18.Text = "hours"
            Button8.Text = "Set"
            Label17.Text = "Start Times"
            Button7.Text = "Set"
            Label31.Text = "Close Times"
            Button12.Text = "Set"
            Label20.Text = "kWh"
            Button9.Text = "Set"
            Label22.Text = "Total Run Time"
            Label21.Text = "Total Start Times"
            Label33.Text = "Total Colse Times"
            Label23.Text = "kWh"
            Label35.Text = "kvarh"
            Label36.Text = "kVAh"
            Button13.Text = "Set"
            Button14.Text = "Set"
            Label38.Text = "kvarh"
            Label40.Text = "kVAh"
            ' English captions for accumulator B. This branch has no blank line between the A and
            ' B groups, but the set of controls is the same.
            GroupBox6.Text = "Total B"
            GroupBox11.Text = "Time"
            Label32.Text = "hours"
            Button10.Text = "Set"
            Label25.Text = "Start Times"
            Button5.Text = "Set"
            Label44.Text = "Close Times"
            Button16.Text = "Set"
            Label24.Text = "kWh"
            Button4.Text = "Set"
            Label28.Text = "Total Run Time"
            Label29.Text = "Total Start Times"
            Label45.Text = "Total Colse Times"
            Label30.Text = "kWh"
            Label49.Text = "kvarh"
            Label48.Text = "kVAh"
            Button19.Text = "Set"
            Button18.Text = "Set"
            Label54.Text = "kvarh"
            Label52.Text = "kVAh"
        End If
    End Sub
End Class
