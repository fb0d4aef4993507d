''' <summary>
''' Binds a settings form to the global BigConfig_2600 block. On load it fills the combo boxes,
''' applies captions and copies config values into the controls; on close or re-enable it copies
''' them back. Four ConfigList entries are edited here, plus access-level flags held through
''' BigConfig_5000 and BigConfig_5500. The valuesRead flag links the two directions, so writing
''' happens only after a read has completed. On each re-enable, Define_HPM6_PPU.ReadValueFlag
''' decides which direction runs.
''' </summary>
Public Class Frm_Side
    Private valuesRead As Boolean = False
    Private Sub Frm_Side_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Combo items must exist before ReadValue runs, because it sets SelectedIndex from stored
        ' numbers and an out-of-range index throws.
        Common_HPM6_PPU.AddComboItem(ComboBox1, ParaSet_HPM6_PPU.Side_C, ParaSet_HPM6_PPU.Side_TW, ParaSet_HPM6_PPU.Side_E)
        Common_HPM6_PPU.AddComboItem(ComboBox10, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        Common_HPM6_PPU.AddComboItem(ComboBox9, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)
        Linguister()
        Common_HPM6_PPU.QXShow(Panel3, Panel2, Panel4)
        ReadValue()
    End Sub
    Private Sub Frm_Side_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Only the change to enabled acts; disabling the form does nothing here.
        If Me.Enabled Then
            Common_HPM6_PPU.QXShow(Panel3, Panel2, Panel4)
            If Define_HPM6_PPU.ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub
    Private Sub Frm_Side_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing saves the control values, subject to the valuesRead check in WriteValue.
        WriteValue()
    End Sub
    Private Sub ReadValue()
        Try
            ' Any exception from here on skips the remaining assignments and leaves valuesRead
            ' False, so a partially loaded form never writes back.
            CheckBox1.Checked = Common_HPM6_PPU.readLevel(Define_HPM6_PPU.BigConfig_2600, 0, Define_HPM6_PPU.BigConfig_5000, 108)
            CheckBox2.Checked = Common_HPM6_PPU.readLevel(Define_HPM6_PPU.BigConfig_2600, 0, Define_HPM6_PPU.BigConfig_5500, 108)
            ComboBox1.SelectedIndex = CInt(Define_HPM6_PPU.BigConfig_2600.ConfigList(0).IndataValue)
            ' Bits 0, 1 and 2 of entry 1 map to CheckBox14, CheckBox16 and CheckBox15 in that
            ' order, and setEnableInfo in WriteValue receives them in the same order.
            CheckBox14.Checked = Common_HPM6_PPU.getEnableInfo(Define_HPM6_PPU.BigConfig_2600.ConfigList(1).IndataValue, 0)
            CheckBox16.Checked = Common_HPM6_PPU.getEnableInfo(Define_HPM6_PPU.BigConfig_2600.ConfigList(1).IndataValue, 1)
            CheckBox15.Checked = Common_HPM6_PPU.getEnableInfo(Define_HPM6_PPU.BigConfig_2600.ConfigList(1).IndataValue, 2)
            EditConfig_23.CValue = Define_HPM6_PPU.BigConfig_2600.ConfigList(2).IndataValue
            ' Entry 3 packs two indices, with the low byte for ComboBox10 and the high byte for
            ' ComboBox9. For example, 515 gives ComboBox10 index 3 and ComboBox9 index 2.
            ComboBox10.SelectedIndex = (Define_HPM6_PPU.BigConfig_2600.ConfigList(3).IndataValue Mod 256)
            ComboBox9.SelectedIndex = Define_HPM6_PPU.BigConfig_2600.ConfigList(3).IndataValue >> 8
            valuesRead = True
        Catch ex As Exception
            ' This also clears a flag set by an earlier successful read, which blocks writes until
            ' a read succeeds again.
            valuesRead = False
        End Try
    End Sub
    Private Sub WriteValue()
        ' Controls that were not fully loaded from the configuration must not overwrite it.
        If Not valuesRead Then Exit Sub
        ' Entries are assigned one by one, so if a later step throws, the earlier ones keep their
        ' new values.
        Try
            ' The two access-level flags are written only when UserQX equals 9; for other users
            ' their checkboxes are loaded, but changes are not saved.
            If NorleNix.Common.UserQX = 9 Then
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_2600, 0, Define_HPM6_PPU.BigConfig_5000, 108, CheckBox1.Checked, 4)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_2600, 0, Define_HPM6_PPU.BigConfig_5500, 108, CheckBox2.Checked, 4)
            End If
            Define_HPM6_PPU.BigConfig_2600.ConfigList(0).IndataValue = ComboBox1.SelectedIndex
            Define_HPM6_PPU.BigConfig_2600.ConfigList(1).IndataValue = Common_HPM6_PPU.setEnableInfo(CheckBox14.Checked, CheckBox16.Checked, CheckBox15.Checked)
            Define_HPM6_PPU.BigConfig_2600.ConfigList(2).IndataValue = EditConfig_23.CValue
            ' This reverses the packing in ReadValue: ComboBox9 index 2 and ComboBox10 index 3
            ' store 2*256+3 = 515.
            Define_HPM6_PPU.BigConfig_2600.ConfigList(3).IndataValue = (ComboBox9.SelectedIndex << 8) + ComboBox10.SelectedIndex
        Catch ex As Exception
        End Try
    End Sub
    Public Sub Linguister()
        ' Any language other than the two Chinese variants falls back to the English captions.
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            CheckBox1.Text = "技术员"
            CheckBox2.Text = "操作员"
            GroupBox3.Text = "发动机设置"
            Label1.Text = "控制模块类型"
            CheckBox14.Text = "发动机控制模块"
            CheckBox16.Text = "自动应答"
            CheckBox15.Text = "报警自锁"
            EditConfig_23.CName = "延时"
            Label10.Text = "报警类型"
            Label9.Text = "有效范围"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            CheckBox1.Text = "技術員"
            CheckBox2.Text = "操作員"
            GroupBox3.Text = "發動機設置"
            Label1.Text = "控制模塊類型"
            CheckBox14.Text = "發動機控制模塊"
            CheckBox16.Text = "自動應答"
            CheckBox15.Text = "報警自鎖"
            EditConfig_23.CName = "延時"
            Label10.Text = "報警類型"
            Label9.Text = "有效範圍"
        Else
            CheckBox1.Text = "Technician"
            CheckBox2.Text = "Operator"
            GroupBox3.Text = "Energy Setting"
            Label1.Text = "Module Type"
            CheckBox14.Text = "Energy Control"
            CheckBox16.Text = "Auto-answer"
            CheckBox15.Text = "Alarm Self-locking"
            EditConfig_23.CName = "Delay"
            Label10.Text = "Alarm Type"
            Label9.Text = "Effective Range"
        End If
    End Sub

    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        ' Panel8 follows CheckBox14, including when ReadValue changes the checkbox, so its
        ' controls are usable only while that option is checked.
        Panel8.Enabled = CheckBox14.Checked
    End Sub
End Class
