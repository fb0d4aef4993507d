''' <summary>
''' Edits the settings of one analog input channel, chosen by Define_HPM6_PPU.SensorNum (0 or 1),
''' which are held in shared configuration tables. Each channel owns a block of entries in
''' BigConfig_1650 starting at SensorNum * 43; entries 86 to 89 are shared by both channels, and the
''' channel's two text names sit in BigConfig_10000 and BigConfig_20000. On load the combo lists are
''' filled, captions are set by Linguister, QXShow is applied to three panels, and ReadValue copies
''' table values into the controls. WriteValue copies them back when the form closes, and also when
''' the form is re-enabled while ReadValueFlag is False. ComboBox1's handler decides which groups
''' are usable or visible, and Button1 hands curve settings to Frm_curve through the shared
''' CurveDefine record.
''' </summary>
Public Class Frm_Sensor

    ''' <summary>
    ''' The item lists are filled before ReadValue runs because ReadValue sets SelectedIndex on
    ''' these combos, and an index beyond an empty list raises an exception. Each call passes three
    ''' parallel item arrays for one combo.
    ''' </summary>
    Private Sub Frm_Sensor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' 初始时给传感器通道的特性赋值
        Common_HPM6_PPU.AddComboItem( _
        ComboBox1, _
        ParaSet_HPM6_PPU.AISencor_C, _
        ParaSet_HPM6_PPU.AISencor_TW, _
        ParaSet_HPM6_PPU.AISencor_E)

        ' The order of this list fixes the meaning of ComboBox2's index, which
        ' ComboBox2_SelectedIndexChanged maps to Ω, mA or V units for the minimum and maximum
        ' inputs.
        Common_HPM6_PPU.AddComboItem( _
        ComboBox2, _
        ParaSet_HPM6_PPU.AISencorType_C, _
        ParaSet_HPM6_PPU.AISencorType_TW, _
        ParaSet_HPM6_PPU.AISencorType_E)

        Common_HPM6_PPU.AddComboItem( _
        ComboBox3, _
        ParaSet_HPM6_PPU.ActionAlarm_C, _
        ParaSet_HPM6_PPU.ActionAlarm_TW, _
        ParaSet_HPM6_PPU.ActionAlarm_E)

        Common_HPM6_PPU.AddComboItem( _
        ComboBox4, _
        ParaSet_HPM6_PPU.Temperature_C, _
        ParaSet_HPM6_PPU.Temperature_TW, _
        ParaSet_HPM6_PPU.Temperature_E)

        ' Each limit block uses a pair of combos: an ActionAlarm list and an ActionAlarmRange
        ' list. Both values of a pair are stored in one table word, the range combo in the high
        ' byte and the alarm combo in the low byte. The pairs are ComboBox6/5, 8/7, 10/9 and
        ' 12/11.
        Common_HPM6_PPU.AddComboItem( _
        ComboBox6, _
        ParaSet_HPM6_PPU.ActionAlarm_C, _
        ParaSet_HPM6_PPU.ActionAlarm_TW, _
        ParaSet_HPM6_PPU.ActionAlarm_E)

        Common_HPM6_PPU.AddComboItem( _
        ComboBox5, _
        ParaSet_HPM6_PPU.ActionAlarmRange_C, _
        ParaSet_HPM6_PPU.ActionAlarmRange_TW, _
        ParaSet_HPM6_PPU.ActionAlarmRange_E)

        Common_HPM6_PPU.AddComboItem( _
        ComboBox8, _
        ParaSet_HPM6_PPU.ActionAlarm_C, _
        ParaSet_HPM6_PPU.ActionAlarm_TW, _
        ParaSet_HPM6_PPU.ActionAlarm_E)

        Common_HPM6_PPU.AddComboItem( _
        ComboBox7, _
        ParaSet_HPM6_PPU.ActionAlarmRange_C, _
        ParaSet_HPM6_PPU.ActionAlarmRange_TW, _
        ParaSet_HPM6_PPU.ActionAlarmRange_E)

        Common_HPM6_PPU.AddComboItem( _
        ComboBox10, _
        ParaSet_HPM6_PPU.ActionAlarm_C, _
        ParaSet_HPM6_PPU.ActionAlarm_TW, _
        ParaSet_HPM6_PPU.ActionAlarm_E)

        Common_HPM6_PPU.AddComboItem( _
        ComboBox9, _
        ParaSet_HPM6_PPU.ActionAlarmRange_C, _
        ParaSet_HPM6_PPU.ActionAlarmRange_TW, _
        ParaSet_HPM6_PPU.ActionAlarmRange_E)

        Common_HPM6_PPU.AddComboItem( _
        ComboBox12, _
        ParaSet_HPM6_PPU.ActionAlarm_C, _
        ParaSet_HPM6_PPU.ActionAlarm_TW, _
        ParaSet_HPM6_PPU.ActionAlarm_E)

        Common_HPM6_PPU.AddComboItem( _
        ComboBox11, _
        ParaSet_HPM6_PPU.ActionAlarmRange_C, _
        ParaSet_HPM6_PPU.ActionAlarmRange_TW, _
        ParaSet_HPM6_PPU.ActionAlarmRange_E)
 
        ' Linguister sets GroupBox3's caption, and Button1 later reuses it as the curve caption.
        ' ReadValue comes last so that its SelectedIndex assignments fire the change handlers
        ' against lists and captions that are already in place.
        Linguister()
        Common_HPM6_PPU.QXShow(Panel3, Panel8, Panel9)
        ReadValue()

    End Sub

    ''' <summary>
    ''' This handler fires on both disabling and enabling, but only the enabling edge does anything.
    ''' Define_HPM6_PPU.ReadValueFlag decides the direction: True reloads the controls from the
    ''' tables, and False saves the controls into them.
    ''' </summary>
    Private Sub Frm_Sensor_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled = True Then
            Common_HPM6_PPU.QXShow(Panel3, Panel8, Panel9)
            If Define_HPM6_PPU.ReadValueFlag = True Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Edits are committed to the in-memory tables on every close, so no separate save action is
    ''' needed on this form.
    ''' </summary>
    Private Sub Frm_Sensor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue()
    End Sub

    ''' <summary>
    ''' 从参数中取参数到界面
    ''' </summary>

    Private Sub ReadValue()
        ' Every per-channel entry is at offset + SensorNum * 43. For example, with SensorNum = 1,
        ' offset 0 is entry 43 and offset 26 is entry 69. Any exception ends the copy at that
        ' point, leaves the remaining controls as they were, and is not reported.
        Try
            ' CheckBox1 and CheckBox2 come from readLevel, which is given the channel's base
            ' entry, the BigConfig_5000 or BigConfig_5500 table, and 44. WriteValue mirrors this
            ' through writeLevel.
            CheckBox1.Checked = Common_HPM6_PPU.readLevel(Define_HPM6_PPU.BigConfig_1650, 0 + Define_HPM6_PPU.SensorNum * 43, Define_HPM6_PPU.BigConfig_5000, 44)
            CheckBox2.Checked = Common_HPM6_PPU.readLevel(Define_HPM6_PPU.BigConfig_1650, 0 + Define_HPM6_PPU.SensorNum * 43, Define_HPM6_PPU.BigConfig_5500, 44)
            ComboBox1.SelectedIndex = Define_HPM6_PPU.BigConfig_1650.ConfigList(0 + Define_HPM6_PPU.SensorNum * 43).IndataValue
            ComboBox2.SelectedIndex = Define_HPM6_PPU.BigConfig_1650.ConfigList(1 + Define_HPM6_PPU.SensorNum * 43).IndataValue
            ' Offsets 2, 3, 8, 9, 13, 14, 18, 19, 23 and 24 pass through NorleNix.SharedFun.Cint16
            ' here and go back through CShort and Cuint16 in WriteValue. Offsets 4, 10, 15, 20 and
            ' 25 are assigned directly and written back with CUShort. A control moved between
            ' these groups has to change its conversion in both methods.
            EditConfig_1.CValue = NorleNix.SharedFun.Cint16((Define_HPM6_PPU.BigConfig_1650.ConfigList(2 + Define_HPM6_PPU.SensorNum * 43).IndataValue))
            EditConfig_2.CValue = NorleNix.SharedFun.Cint16((Define_HPM6_PPU.BigConfig_1650.ConfigList(3 + Define_HPM6_PPU.SensorNum * 43).IndataValue))
            EditConfig_3.CValue = Define_HPM6_PPU.BigConfig_1650.ConfigList(4 + Define_HPM6_PPU.SensorNum * 43).IndataValue
            ComboBox3.SelectedIndex = (Define_HPM6_PPU.BigConfig_1650.ConfigList(5 + Define_HPM6_PPU.SensorNum * 43).IndataValue)
            ComboBox4.SelectedIndex = (Define_HPM6_PPU.BigConfig_1650.ConfigList(6 + Define_HPM6_PPU.SensorNum * 43).IndataValue)
            ' Entry 7 packs three flags, read here as bits 0, 1 and 2 into CheckBox3, CheckBox5
            ' and CheckBox4. WriteValue rebuilds the entry with setEnableInfo, taking its
            ' arguments in that same order, so the control order must stay aligned on both sides.
            CheckBox3.Checked = Common_HPM6_PPU.getEnableInfo(Define_HPM6_PPU.BigConfig_1650.ConfigList(7 + Define_HPM6_PPU.SensorNum * 43).IndataValue, 0)
            CheckBox5.Checked = Common_HPM6_PPU.getEnableInfo(Define_HPM6_PPU.BigConfig_1650.ConfigList(7 + Define_HPM6_PPU.SensorNum * 43).IndataValue, 1)
            CheckBox4.Checked = Common_HPM6_PPU.getEnableInfo(Define_HPM6_PPU.BigConfig_1650.ConfigList(7 + Define_HPM6_PPU.SensorNum * 43).IndataValue, 2)
            EditConfig_6.CValue = NorleNix.SharedFun.Cint16((Define_HPM6_PPU.BigConfig_1650.ConfigList(8 + Define_HPM6_PPU.SensorNum * 43).IndataValue))
            EditConfig_4.CValue = NorleNix.SharedFun.Cint16((Define_HPM6_PPU.BigConfig_1650.ConfigList(9 + Define_HPM6_PPU.SensorNum * 43).IndataValue))
            EditConfig_5.CValue = Define_HPM6_PPU.BigConfig_1650.ConfigList(10 + Define_HPM6_PPU.SensorNum * 43).IndataValue
            ' Entry 11 holds two combo indexes. For example, a stored 515 gives 515 Mod 256 = 3
            ' for ComboBox6 and 515 >> 8 = 2 for ComboBox5, and WriteValue rebuilds 2 << 8 + 3 =
            ' 515.
            ComboBox6.SelectedIndex = Define_HPM6_PPU.BigConfig_1650.ConfigList(11 + Define_HPM6_PPU.SensorNum * 43).IndataValue Mod 256
            ComboBox5.SelectedIndex = Define_HPM6_PPU.BigConfig_1650.ConfigList(11 + Define_HPM6_PPU.SensorNum * 43).IndataValue >> 8
            ' Offsets 12 to 16 repeat the layout of offsets 7 to 11 for the second limit block.
            ' Offsets 17 to 21 and 22 to 26 repeat it again for the third and fourth blocks.
            CheckBox6.Checked = Common_HPM6_PPU.getEnableInfo(Define_HPM6_PPU.BigConfig_1650.ConfigList(12 + Define_HPM6_PPU.SensorNum * 43).IndataValue, 0)
            CheckBox8.Checked = Common_HPM6_PPU.getEnableInfo(Define_HPM6_PPU.BigConfig_1650.ConfigList(12 + Define_HPM6_PPU.SensorNum * 43).IndataValue, 1)
            CheckBox7.Checked = Common_HPM6_PPU.getEnableInfo(Define_HPM6_PPU.BigConfig_1650.ConfigList(12 + Define_HPM6_PPU.SensorNum * 43).IndataValue, 2)
            EditConfig_9.CValue = NorleNix.SharedFun.Cint16((Define_HPM6_PPU.BigConfig_1650.ConfigList(13 + Define_HPM6_PPU.SensorNum * 43).IndataValue))
            EditConfig_7.CValue = NorleNix.SharedFun.Cint16((Define_HPM6_PPU.BigConfig_1650.ConfigList(14 + Define_HPM6_PPU.SensorNum * 43).IndataValue))
            EditConfig_8.CValue = Define_HPM6_PPU.BigConfig_1650.ConfigList(15 + Define_HPM6_PPU.SensorNum * 43).IndataValue
            ComboBox8.SelectedIndex = Define_HPM6_PPU.BigConfig_1650.ConfigList(16 + Define_HPM6_PPU.SensorNum * 43).IndataValue Mod 256
            ComboBox7.SelectedIndex = Define_HPM6_PPU.BigConfig_1650.ConfigList(16 + Define_HPM6_PPU.SensorNum * 43).IndataValue >> 8
            CheckBox9.Checked = Common_HPM6_PPU.getEnableInfo(Define_HPM6_PPU.BigConfig_1650.ConfigList(17 + Define_HPM6_PPU.SensorNum * 43).IndataValue, 0)
            CheckBox11.Checked = Common_HPM6_PPU.getEnableInfo(Define_HPM6_PPU.BigConfig_1650.ConfigList(17 + Define_HPM6_PPU.SensorNum * 43).IndataValue, 1)
            CheckBox10.Checked = Common_HPM6_PPU.getEnableInfo(Define_HPM6_PPU.BigConfig_1650.ConfigList(17 + Define_HPM6_PPU.SensorNum * 43).IndataValue, 2)
            EditConfig_12.CValue = NorleNix.SharedFun.Cint16((Define_HPM6_PPU.BigConfig_1650.ConfigList(18 + Define_HPM6_PPU.SensorNum * 43).IndataValue))
            EditConfig_10.CValue = NorleNix.SharedFun.Cint16((Define_HPM6_PPU.BigConfig_1650.ConfigList(19 + Define_HPM6_PPU.SensorNum * 43).IndataValue))
            EditConfig_11.CValue = Define_HPM6_PPU.BigConfig_1650.ConfigList(20 + Define_HPM6_PPU.SensorNum * 43).IndataValue
            ComboBox10.SelectedIndex = Define_HPM6_PPU.BigConfig_1650.ConfigList(21 + Define_HPM6_PPU.SensorNum * 43).IndataValue Mod 256
            ComboBox9.SelectedIndex = Define_HPM6_PPU.BigConfig_1650.ConfigList(21 + Define_HPM6_PPU.SensorNum * 43).IndataValue >> 8
            CheckBox12.Checked = Common_HPM6_PPU.getEnableInfo(Define_HPM6_PPU.BigConfig_1650.ConfigList(22 + Define_HPM6_PPU.SensorNum * 43).IndataValue, 0)
            CheckBox14.Checked = Common_HPM6_PPU.getEnableInfo(Define_HPM6_PPU.BigConfig_1650.ConfigList(22 + Define_HPM6_PPU.SensorNum * 43).IndataValue, 1)
            CheckBox13.Checked = Common_HPM6_PPU.getEnableInfo(Define_HPM6_PPU.BigConfig_1650.ConfigList(22 + Define_HPM6_PPU.SensorNum * 43).IndataValue, 2)
            EditConfig_15.CValue = NorleNix.SharedFun.Cint16((Define_HPM6_PPU.BigConfig_1650.ConfigList(23 + Define_HPM6_PPU.SensorNum * 43).IndataValue))
            EditConfig_13.CValue = NorleNix.SharedFun.Cint16((Define_HPM6_PPU.BigConfig_1650.ConfigList(24 + Define_HPM6_PPU.SensorNum * 43).IndataValue))
            EditConfig_14.CValue = Define_HPM6_PPU.BigConfig_1650.ConfigList(25 + Define_HPM6_PPU.SensorNum * 43).IndataValue
            ComboBox12.SelectedIndex = Define_HPM6_PPU.BigConfig_1650.ConfigList(26 + Define_HPM6_PPU.SensorNum * 43).IndataValue Mod 256
            ComboBox11.SelectedIndex = Define_HPM6_PPU.BigConfig_1650.ConfigList(26 + Define_HPM6_PPU.SensorNum * 43).IndataValue >> 8
            ' Entries 86 to 89 are absolute, not channel-relative, so both channels show and write
            ' the same four values. Note that EditConfig_19 maps to 88 and EditConfig_18 maps to
            ' 89.
            EditConfig_16.CValue = NorleNix.SharedFun.Cint16((Define_HPM6_PPU.BigConfig_1650.ConfigList(86).IndataValue))
            EditConfig_17.CValue = NorleNix.SharedFun.Cint16((Define_HPM6_PPU.BigConfig_1650.ConfigList(87).IndataValue))
            EditConfig_19.CValue = NorleNix.SharedFun.Cint16((Define_HPM6_PPU.BigConfig_1650.ConfigList(88).IndataValue))
            EditConfig_18.CValue = NorleNix.SharedFun.Cint16((Define_HPM6_PPU.BigConfig_1650.ConfigList(89).IndataValue))

            ' Channel 0's name starts at entry 975 and channel 1's at 990, each 15 entries long,
            ' so the two are adjacent (975 + 15 = 990). For any other SensorNum the text boxes
            ' keep their previous text.
            If Define_HPM6_PPU.SensorNum = 0 Then
                TextBox1.Text = Mod_WriteFont.stringFromConfig(Define_HPM6_PPU.BigConfig_10000, 975, 15, False)
                TextBox2.Text = Mod_WriteFont.stringFromConfig(Define_HPM6_PPU.BigConfig_20000, 975, 15, False)
            ElseIf Define_HPM6_PPU.SensorNum = 1 Then
                TextBox1.Text = Mod_WriteFont.stringFromConfig(Define_HPM6_PPU.BigConfig_10000, 990, 15, False)
                TextBox2.Text = Mod_WriteFont.stringFromConfig(Define_HPM6_PPU.BigConfig_20000, 990, 15, False)
            End If
            ' Text that is empty after trimming is replaced with an empty string. Any other text
            ' is drawn in black.
            If Len(Trim(TextBox1.Text)) = 0 Then
                TextBox1.Text = ""
            Else
                TextBox1.ForeColor = Color.Black
            End If
            If Len(Trim(TextBox2.Text)) = 0 Then
                TextBox2.Text = ""
            Else
                TextBox2.ForeColor = Color.Black
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' 将界面中的参数保存到内存中
    ''' </summary>

    Private Sub WriteValue()
        ' This mirrors ReadValue entry for entry, so the offsets, conversions and bit or byte
        ' packing here must match that method. As there, an exception stops the remaining writes
        ' without any message.
        Try
            ' The access-level checkboxes are written back only when NorleNix.Common.UserQX is 9.
            ' For other users the level data stays untouched, while every other field is still
            ' saved.
            If NorleNix.Common.UserQX = 9 Then
                ' The same two checkbox states are written twice. Here they go against the
                ' channel's base entry in BigConfig_1650, with 44 and 43; below they go against
                ' entry 65 + SensorNum in BigConfig_10000 or BigConfig_20000, with 228 and 1.
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1650, 0 + Define_HPM6_PPU.SensorNum * 43, Define_HPM6_PPU.BigConfig_5000, 44, CheckBox1.Checked, 43)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1650, 0 + Define_HPM6_PPU.SensorNum * 43, Define_HPM6_PPU.BigConfig_5500, 44, CheckBox2.Checked, 43)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_10000, 65 + Define_HPM6_PPU.SensorNum, Define_HPM6_PPU.BigConfig_5000, 228, CheckBox1.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_20000, 65 + Define_HPM6_PPU.SensorNum, Define_HPM6_PPU.BigConfig_5500, 228, CheckBox2.Checked, 1)
            End If
            ' CUShort of a SelectedIndex of -1, meaning nothing is selected, raises an
            ' OverflowException. The Catch then ends the save at that point, and later entries
            ' keep their old values.
            Define_HPM6_PPU.BigConfig_1650.ConfigList(0 + Define_HPM6_PPU.SensorNum * 43).IndataValue = CUShort(ComboBox1.SelectedIndex)
            Define_HPM6_PPU.BigConfig_1650.ConfigList(1 + Define_HPM6_PPU.SensorNum * 43).IndataValue = CUShort(ComboBox2.SelectedIndex)
            ' CShort raises an OverflowException for a CValue outside the Int16 range, with the
            ' same effect of stopping the rest of the save.
            Define_HPM6_PPU.BigConfig_1650.ConfigList(2 + Define_HPM6_PPU.SensorNum * 43).IndataValue = NorleNix.SharedFun.Cuint16(CShort(EditConfig_1.CValue))
            Define_HPM6_PPU.BigConfig_1650.ConfigList(3 + Define_HPM6_PPU.SensorNum * 43).IndataValue = NorleNix.SharedFun.Cuint16(CShort(EditConfig_2.CValue))
            Define_HPM6_PPU.BigConfig_1650.ConfigList(4 + Define_HPM6_PPU.SensorNum * 43).IndataValue = CUShort(EditConfig_3.CValue)
            Define_HPM6_PPU.BigConfig_1650.ConfigList(5 + Define_HPM6_PPU.SensorNum * 43).IndataValue = CUShort(ComboBox3.SelectedIndex)
            Define_HPM6_PPU.BigConfig_1650.ConfigList(6 + Define_HPM6_PPU.SensorNum * 43).IndataValue = CUShort(ComboBox4.SelectedIndex)
            ' setEnableInfo receives the flags in bit order 0, 1, 2, matching the getEnableInfo
            ' indexes used in ReadValue.
            Define_HPM6_PPU.BigConfig_1650.ConfigList(7 + Define_HPM6_PPU.SensorNum * 43).IndataValue = CUShort(Common_HPM6_PPU.setEnableInfo(CheckBox3.Checked, CheckBox5.Checked, CheckBox4.Checked))
            Define_HPM6_PPU.BigConfig_1650.ConfigList(8 + Define_HPM6_PPU.SensorNum * 43).IndataValue = NorleNix.SharedFun.Cuint16(CShort(EditConfig_6.CValue))
            Define_HPM6_PPU.BigConfig_1650.ConfigList(9 + Define_HPM6_PPU.SensorNum * 43).IndataValue = NorleNix.SharedFun.Cuint16(CShort(EditConfig_4.CValue))
            Define_HPM6_PPU.BigConfig_1650.ConfigList(10 + Define_HPM6_PPU.SensorNum * 43).IndataValue = CUShort(EditConfig_5.CValue)
            ' The range combo goes into the high byte and the alarm combo into the low byte. For
            ' example, ComboBox5 = 2 and ComboBox6 = 3 store 515.
            Define_HPM6_PPU.BigConfig_1650.ConfigList(11 + Define_HPM6_PPU.SensorNum * 43).IndataValue = CUShort((ComboBox5.SelectedIndex << 8) + ComboBox6.SelectedIndex)
            Define_HPM6_PPU.BigConfig_1650.ConfigList(12 + Define_HPM6_PPU.SensorNum * 43).IndataValue = CUShort(Common_HPM6_PPU.setEnableInfo(CheckBox6.Checked, CheckBox8.Checked, CheckBox7.Checked))
            Define_HPM6_PPU.BigConfig_1650.ConfigList(13 + Define_HPM6_PPU.SensorNum * 43).IndataValue = NorleNix.SharedFun.Cuint16(CShort(EditConfig_9.CValue))
            Define_HPM6_PPU.BigConfig_1650.ConfigList(14 + Define_HPM6_PPU.SensorNum * 43).IndataValue = NorleNix.SharedFun.Cuint16(CShort(EditConfig_7.CValue))
            Define_HPM6_PPU.BigConfig_1650.ConfigList(15 + Define_HPM6_PPU.SensorNum * 43).IndataValue = CUShort(EditConfig_8.CValue)
            Define_HPM6_PPU.BigConfig_1650.ConfigList(16 + Define_HPM6_PPU.SensorNum * 43).IndataValue = CUShort((ComboBox7.SelectedIndex << 8) + ComboBox8.SelectedIndex)
            Define_HPM6_PPU.BigConfig_1650.ConfigList(17 + Define_HPM6_PPU.SensorNum * 43).IndataValue = CUShort(Common_HPM6_PPU.setEnableInfo(CheckBox9.Checked, CheckBox11.Checked, CheckBox10.Checked))
            Define_HPM6_PPU.BigConfig_1650.ConfigList(18 + Define_HPM6_PPU.SensorNum * 43).IndataValue = NorleNix.SharedFun.Cuint16(CShort(EditConfig_12.CValue))
            Define_HPM6_PPU.BigConfig_1650.ConfigList(19 + Define_HPM6_PPU.SensorNum * 43).IndataValue = NorleNix.SharedFun.Cuint16(CShort(EditConfig_10.CValue))
            Define_HPM6_PPU.BigConfig_1650.ConfigList(20 + Define_HPM6_PPU.SensorNum * 43).IndataValue = CUShort(EditConfig_11.CValue)
            Define_HPM6_PPU.BigConfig_1650.ConfigList(21 + Define_HPM6_PPU.SensorNum * 43).IndataValue = CUShort((ComboBox9.SelectedIndex << 8) + ComboBox10.SelectedIndex)
            Define_HPM6_PPU.BigConfig_1650.ConfigList(22 + Define_HPM6_PPU.SensorNum * 43).IndataValue = CUShort(Common_HPM6_PPU.setEnableInfo(CheckBox12.Checked, CheckBox14.Checked, CheckBox13.Checked))
            Define_HPM6_PPU.BigConfig_1650.ConfigList(23 + Define_HPM6_PPU.SensorNum * 43).IndataValue = NorleNix.SharedFun.Cuint16(CShort(EditConfig_15.CValue))
            Define_HPM6_PPU.BigConfig_1650.ConfigList(24 + Define_HPM6_PPU.SensorNum * 43).IndataValue = NorleNix.SharedFun.Cuint16(CShort(EditConfig_13.CValue))
            Define_HPM6_PPU.BigConfig_1650.ConfigList(25 + Define_HPM6_PPU.SensorNum * 43).IndataValue = CUShort(EditConfig_14.CValue)
            Define_HPM6_PPU.BigConfig_1650.ConfigList(26 + Define_HPM6_PPU.SensorNum * 43).IndataValue = CUShort((ComboBox11.SelectedIndex << 8) + ComboBox12.SelectedIndex)
            ' These are the same four shared entries as in ReadValue, so saving from either
            ' channel overwrites the values shown by the other.
            Define_HPM6_PPU.BigConfig_1650.ConfigList(86).IndataValue = NorleNix.SharedFun.Cuint16(CShort(EditConfig_16.CValue))
            Define_HPM6_PPU.BigConfig_1650.ConfigList(87).IndataValue = NorleNix.SharedFun.Cuint16(CShort(EditConfig_17.CValue))
            Define_HPM6_PPU.BigConfig_1650.ConfigList(88).IndataValue = NorleNix.SharedFun.Cuint16(CShort(EditConfig_19.CValue))
            Define_HPM6_PPU.BigConfig_1650.ConfigList(89).IndataValue = NorleNix.SharedFun.Cuint16(CShort(EditConfig_18.CValue))
            ' The two text boxes are written back to the same 15-entry areas they were read from,
            ' 975 for channel 0 and 990 for channel 1. Any other SensorNum writes no name.
            If Define_HPM6_PPU.SensorNum = 0 Then
                Mod_WriteFont.string2Config(TextBox1.Text, Define_HPM6_PPU.BigConfig_10000, 975, 15)
                Mod_WriteFont.string2Config(TextBox2.Text, Define_HPM6_PPU.BigConfig_20000, 975, 15)
            ElseIf Define_HPM6_PPU.SensorNum = 1 Then
                Mod_WriteFont.string2Config(TextBox1.Text, Define_HPM6_PPU.BigConfig_10000, 990, 15)
                Mod_WriteFont.string2Config(TextBox2.Text, Define_HPM6_PPU.BigConfig_20000, 990, 15)
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' 本地化设置语言
    ''' </summary>
    Public Sub Linguister()
        ' Three branches set the same controls. Any language other than 简体中文 or 繁体中文 falls through
        ' to English. Label5 and Label14 keep the same text in every branch, and GroupBox3 reads
        ' AI1 only when SensorNum is 0, with any other value giving AI2.
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            '中文
            If Define_HPM6_PPU.SensorNum = 0 Then
                GroupBox3.Text = "模拟输入口AI1"
            Else
                GroupBox3.Text = "模拟输入口AI2"
            End If
            CheckBox1.Text = "技术员"
            CheckBox2.Text = "操作员"
            Label2.Text = "功能选择"
            Label1.Text = "类型选择"
            EditConfig_1.CName = "输入最小值"
            EditConfig_2.CName = "输入最大值"
            EditConfig_3.CName = "重载反馈量程"
            Label3.Text = "开路动作"
            Label4.Text = "曲线类型"
            Label5.Text = "中文"
            Label14.Text = "English"
            CheckBox3.Text = "上限1"
            CheckBox5.Text = "自动应答"
            CheckBox4.Text = "报警自锁"
            EditConfig_6.CName = "阈值"
            EditConfig_4.CName = "返回值"
            EditConfig_5.CName = "延时值"
            Label7.Text = "报警类型"
            Label6.Text = "有限范围"
            CheckBox6.Text = "上限2"
            CheckBox8.Text = "自动应答"
            CheckBox7.Text = "报警自锁"
            EditConfig_9.CName = "阈值"
            EditConfig_7.CName = "返回值"
            EditConfig_8.CName = "延时值"
            Label9.Text = "报警类型"
            Label8.Text = "有限范围"
            CheckBox9.Text = "下限1"
            CheckBox11.Text = "自动应答"
            CheckBox10.Text = "报警自锁"
            EditConfig_12.CName = "阈值"
            EditConfig_10.CName = "返回值"
            EditConfig_11.CName = "延时值"
            Label11.Text = "报警类型"
            Label10.Text = "有限范围"
            CheckBox12.Text = "下限2"
            CheckBox14.Text = "自动应答"
            CheckBox13.Text = "报警自锁"
            EditConfig_15.CName = "阈值"
            EditConfig_13.CName = "返回值"
            EditConfig_14.CName = "延时值"
            Label13.Text = "报警类型"
            Label12.Text = "有限范围"
            GroupBox6.Text = "固定有功输入"
            EditConfig_16.CName = "调整频率"
            EditConfig_17.CName = "调整有功功率"
            GroupBox7.Text = "固定无功输入"
            EditConfig_19.CName = "调整电压"
            EditConfig_18.CName = "调整无功功率"

        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            '繁体
            If Define_HPM6_PPU.SensorNum = 0 Then
                GroupBox3.Text = "模擬輸入口AI1"
            Else
                GroupBox3.Text = "模擬輸入口AI2"
            End If
            CheckBox1.Text = "技術員"
            CheckBox2.Text = "操作員"
            Label2.Text = "功能選擇"
            Label1.Text = "類型選擇"
            EditConfig_1.CName = "輸入最小值"
            EditConfig_2.CName = "輸入最大值"
            EditConfig_3.CName = "重載反饋量程"
            Label3.Text = "開路動作"
            Label4.Text = "曲綫類型"
            Label5.Text = "中文"
            Label14.Text = "English"
            CheckBox3.Text = "上限1"
            CheckBox5.Text = "自動應答"
            CheckBox4.Text = "報警自鎖"
            EditConfig_6.CName = "閾值"
            EditConfig_4.CName = "返回值"
            EditConfig_5.CName = "延時值"
            Label7.Text = "報警類型"
            Label6.Text = "有限範圍"
            CheckBox6.Text = "上限2"
            CheckBox8.Text = "自動應答"
            CheckBox7.Text = "報警自鎖"
            EditConfig_9.CName = "閾值"
            EditConfig_7.CName = "返回值"
            EditConfig_8.CName = "延時值"
            Label9.Text = "報警類型"
            Label8.Text = "有限範圍"
            CheckBox9.Text = "下限1"
            CheckBox11.Text = "自動應答"
            CheckBox10.Text = "報警自鎖"
            EditConfig_12.CName = "閾值"
            EditConfig_10.CName = "返回值"
            EditConfig_11.CName = "延時值"
            Label11.Text = "報警類型"
            Label10.Text = "有限範圍"
            CheckBox12.Text = "下限2"
            CheckBox14.Text = "自動應答"
            CheckBox13.Text = "報警自鎖"
            EditConfig_15.CName = "閾值"
            EditConfig_13.CName = "返回值"
            EditConfig_14.CName = "延時值"
            Label13.Text = "報警類型"
            Label12.Text = "有限範圍"
            GroupBox6.Text = "固定有功輸入"
            EditConfig_16.CName = "調整頻率"
            EditConfig_17.CName = "調整有功功率"
            GroupBox7.Text = "固定無功輸入"
            EditConfig_19.CName = "調整電壓"
            EditConfig_18.CName = "調整無功功率"
        Else
            'English
            If Define_HPM6_PPU.SensorNum = 0 Then
                GroupBox3.Text = "Analog Input AI1"
            Else
                GroupBox3.Text = "Analog Input AI2"
            End If
            CheckBox1.Text = "Technician"
            CheckBox2.Text = "Operator"
            Label2.Text = "Function Selection"
            Label1.Text = "Type Selection"
            EditConfig_1.CName = "Input Minimum"
            EditConfig_2.CName = "Input Maximum"
            EditConfig_3.CName = "Heavy Load feedback"
            Label3.Text = "Open Circuit Action"
            Label4.Text = "Curve Type"
            Label5.Text = "中文"
            Label14.Text = "English"
            CheckBox3.Text = "Up Limit 1"
            CheckBox5.Text = "Auto-answer"
            CheckBox4.Text = "Alarm Self-locking"
            EditConfig_6.CName = "Set"
            EditConfig_4.CName = "Return"
            EditConfig_5.CName = "Delay"
            Label7.Text = "Alarm Type"
            Label6.Text = "Effective Range"
            CheckBox6.Text = "Up Limit 2"
            CheckBox8.Text = "Auto-answer"
            CheckBox7.Text = "Alarm Self-locking"
            EditConfig_9.CName = "Set"
            EditConfig_7.CName = "Return"
            EditConfig_8.CName = "Delay"
            Label9.Text = "Alarm Type"
            Label8.Text = "Effective Range"
            CheckBox9.Text = "Under Limit 1"
            CheckBox11.Text = "Auto-answer"
            CheckBox10.Text = "Alarm Self-locking"
            EditConfig_12.CName = "Set"
            EditConfig_10.CName = "Return"
            EditConfig_11.CName = "Delay"
            Label11.Text = "Alarm Type"
            Label10.Text = "Effective Range"
            CheckBox12.Text = "Under Limit 2"
            CheckBox14.Text = "Auto-answer"
            CheckBox13.Text = "Alarm Self-locking"
            EditConfig_15.CName = "Set"
            EditConfig_13.CName = "Return"
            EditConfig_14.CName = "Delay"
            Label13.Text = "Alarm Type"
            Label12.Text = "Effective Range"
            GroupBox6.Text = "Fixed Active Input"
            EditConfig_16.CName = "Adjust Fre"
            EditConfig_17.CName = "Adjust Active"
            GroupBox7.Text = "Fixed Reactive Input"
            EditConfig_19.CName = "Adjust Volt"
            EditConfig_18.CName = "Adjust Reactive"
        End If
    End Sub

    ''' <summary>
    ''' Each limit checkbox enables the panel holding that limit's fields.
    ''' ComboBox1_SelectedIndexChanged also drives these panels and checkboxes, so the two must
    ''' agree.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Panel4.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        Panel2.Enabled = CheckBox6.Checked
    End Sub

    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        Panel5.Enabled = CheckBox9.Checked
    End Sub

    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        Panel6.Enabled = CheckBox12.Checked
    End Sub

    ''' <summary>
    ''' Indexes 1 and 2 may not be chosen on both channels at once. The other channel's offset-0
    ''' entry is checked, which is entry 0 when SensorNum is 1 and entry 43 otherwise. If it already
    ''' holds the same index, the combo reverts to the index saved in Tag. That assignment raises
    ''' this handler again, which reruns the whole method with the old index before the outer call
    ''' continues.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        If SensorNum = 1 Then
            If ComboBox1.SelectedIndex = 1 And BigConfig_1650.ConfigList(0).IndataValue = 1 Then
                ComboBox1.SelectedIndex = ComboBox1.Tag
            End If
            If ComboBox1.SelectedIndex = 2 And BigConfig_1650.ConfigList(0).IndataValue = 2 Then
                ComboBox1.SelectedIndex = ComboBox1.Tag
            End If

        Else
            If ComboBox1.SelectedIndex = 1 And BigConfig_1650.ConfigList(43).IndataValue = 1 Then
                ComboBox1.SelectedIndex = ComboBox1.Tag
            End If
            If ComboBox1.SelectedIndex = 2 And BigConfig_1650.ConfigList(43).IndataValue = 2 Then
                ComboBox1.SelectedIndex = ComboBox1.Tag
            End If

        End If

        ' Index 0 disables every limit panel and checkbox. Any other index re-enables the
        ' checkboxes and re-enables only the panels whose limit is ticked, so unticked limits stay
        ' locked.
        If ComboBox1.SelectedIndex = 0 Then
            Panel7.Enabled = False
            Panel2.Enabled = False
            Panel4.Enabled = False
            Panel5.Enabled = False
            Panel6.Enabled = False
            CheckBox3.Enabled = False
            CheckBox6.Enabled = False
            CheckBox9.Enabled = False
            CheckBox12.Enabled = False
        Else
            If CheckBox3.Checked Then Panel4.Enabled = True
            If CheckBox6.Checked Then Panel2.Enabled = True
            If CheckBox9.Checked Then Panel5.Enabled = True
            If CheckBox12.Checked Then Panel6.Enabled = True
            Panel7.Enabled = True
            CheckBox3.Enabled = True
            CheckBox6.Enabled = True
            CheckBox9.Enabled = True
            CheckBox12.Enabled = True
            ' EditConfig_3 is locked for indexes 1, 2 and 4 and editable for the others.
            If ComboBox1.SelectedIndex = 1 Or ComboBox1.SelectedIndex = 2 Or ComboBox1.SelectedIndex = 4 Then
                EditConfig_3.Enabled = False
            Else
                EditConfig_3.Enabled = True
            End If

        End If
        ' Indexes 1, 2 and 3 lock the limits and curve controls and hide GroupBox1, 2, 4 and 5.
        ' Index 4 restores them, again enabling only the ticked limit panels. Index 0, or any
        ' index above 4, leaves these controls as the earlier steps set them.
        If ComboBox1.SelectedIndex = 1 Or ComboBox1.SelectedIndex = 2 Or ComboBox1.SelectedIndex = 3 Then
            CheckBox3.Enabled = False
            CheckBox6.Enabled = False
            CheckBox9.Enabled = False
            CheckBox12.Enabled = False
            Panel2.Enabled = False
            Panel4.Enabled = False
            Panel5.Enabled = False
            Panel6.Enabled = False
            ComboBox4.Enabled = False
            Button1.Enabled = False
            TextBox1.Enabled = False
            GroupBox1.Visible = False
            GroupBox2.Visible = False
            GroupBox4.Visible = False
            GroupBox5.Visible = False
        ElseIf ComboBox1.SelectedIndex = 4 Then
            CheckBox3.Enabled = True
            CheckBox6.Enabled = True
            CheckBox9.Enabled = True
            CheckBox12.Enabled = True
            If CheckBox3.Checked = True Then Panel4.Enabled = True
            If CheckBox6.Checked = True Then Panel2.Enabled = True
            If CheckBox9.Checked = True Then Panel5.Enabled = True
            If CheckBox12.Checked = True Then Panel6.Enabled = True
            ComboBox4.Enabled = True
            Button1.Enabled = True
            TextBox1.Enabled = True
            GroupBox1.Visible = True
            GroupBox2.Visible = True
            GroupBox4.Visible = True
            GroupBox5.Visible = True
        End If
        '&&&&&&&&&&&最后判断并给出事件的处理

        If (ComboBox1.SelectedIndex = 1) Then
            GroupBox6.Visible = True
            GroupBox7.Visible = False
            GroupBox6.Location = New System.Drawing.Point(Label14.Location.X, Label14.Location.Y + 100)
        ElseIf (ComboBox1.SelectedIndex = 2) Then
            GroupBox6.Visible = False
            GroupBox7.Visible = True
            GroupBox7.Location = New System.Drawing.Point(Label14.Location.X, Label14.Location.Y + 100)
        Else
            GroupBox6.Visible = False
            GroupBox7.Visible = False
        End If
        TextBox1.Enabled = True

        ' Tag remembers the index that was last accepted, and the cross-channel check above
        ' reverts to it on the next rejected choice.
        ComboBox1.Tag = ComboBox1.SelectedIndex
    End Sub

    ''' <summary>
    ''' The type index sets the unit shown on the minimum and maximum inputs. An index outside 0 to
    ''' 2 leaves the previous range and unit text in place.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If (ComboBox2.SelectedIndex = 0) Then
            EditConfig_1.CRange = "(0-1000.0)Ω"
            EditConfig_1.CUnit = "Ω"
            EditConfig_2.CRange = "(0-1000.0)Ω"
            EditConfig_2.CUnit = "Ω"
        ElseIf (ComboBox2.SelectedIndex = 1) Then
            EditConfig_1.CRange = "(0-1000.0)mA"
            EditConfig_1.CUnit = "mA"
            EditConfig_2.CRange = "(0-1000.0)mA"
            EditConfig_2.CUnit = "mA"
        ElseIf (ComboBox2.SelectedIndex = 2) Then
            EditConfig_1.CRange = "(0-1000.0)V"
            EditConfig_1.CUnit = "V"
            EditConfig_2.CRange = "(0-1000.0)V"
            EditConfig_2.CUnit = "V"
        End If
    End Sub

    ''' <summary>
    ''' Both name boxes share this handler and pass the changed box and 30 to ChkTxtMaxByte_UTF8 on
    ''' every edit.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged, TextBox1.TextChanged
        ChkTxtMaxByte_UTF8(sender, 30)
    End Sub
    ''' <summary>
    ''' The curve button is available only when ComboBox4 holds an index other than 0.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        If ComboBox4.SelectedIndex = 0 Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Frm_curve receives its settings through the shared CurveDefine record, so every field is
    ''' filled before the dialog is constructed. The base offsets are 27/35 for channel 0 and 70/78
    ''' for channel 1; each pair differs by 43, the same stride as the channel blocks.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim CurveFrm As Frm_curve
        CurveDefine.Curve_Caption = GroupBox3.Text
        CurveDefine.Curve_Index = ComboBox4.SelectedIndex
        CurveDefine.Curve_Name = ComboBox4.Text
        CurveDefine.Curve_Type = Define_HPM6_PPU._Curve_Type.温度
        If Define_HPM6_PPU.SensorNum = 0 Then
            Define_HPM6_PPU.CurveDefine.Curve_Pro_BaseX = 27
            Define_HPM6_PPU.CurveDefine.Curve_Pro_BaseY = 35
        ElseIf Define_HPM6_PPU.SensorNum = 1 Then
            Define_HPM6_PPU.CurveDefine.Curve_Pro_BaseX = 70
            Define_HPM6_PPU.CurveDefine.Curve_Pro_BaseY = 78
        End If

        ' Indexes 1 to 3 select a user-defined curve (resistance, 4_20mA or 0_5_10V). Any other
        ' index clears Curve_User and falls back to the resistance definition name.
        Select Case ComboBox4.SelectedIndex
            Case 1
                CurveDefine.Curve_User = True
                CurveDefine.Curve_Pro = False
                CurveDefine.Curve_DefineName = Define_HPM6_PPU._Curve_DefineName.自定义电阻曲线
            Case 2
                CurveDefine.Curve_User = True
                CurveDefine.Curve_Pro = False
                CurveDefine.Curve_DefineName = Define_HPM6_PPU._Curve_DefineName.自定义4_20mA
            Case 3
                CurveDefine.Curve_User = True
                CurveDefine.Curve_Pro = False
                CurveDefine.Curve_DefineName = Define_HPM6_PPU._Curve_DefineName.自定义0_5_10V
            Case Else
                CurveDefine.Curve_User = False
                CurveDefine.Curve_Pro = False
                CurveDefine.Curve_DefineName = Define_HPM6_PPU._Curve_DefineName.自定义电阻曲线
        End Select
        CurveFrm = New Frm_curve
        CurveFrm.ShowDialog()
        ' Curve_Index is read back after the modal dialog returns, so any selection made in
        ' Frm_curve appears in ComboBox4, and that in turn re-runs ComboBox4's handler for
        ' Button1.
        ComboBox4.SelectedIndex = CurveDefine.Curve_Index
        CurveFrm.Close()
    End Sub
    ''' <summary>
    ''' The display shows CValue / 10 as a percentage plus an absolute frequency, where the
    ''' frequency is BigConfig_1150 entry 5 / 10 × CValue / 1000, cut to 2 decimals. For example,
    ''' with entry 5 = 500 and CValue = 25, the text is ±2.5% and 50.0 × 25 / 1000 = 1.25 Hz.
    ''' </summary>
    Private Sub EditConfig_16_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_16.CValueChange
        Dim EditConfig As UserControl.EditConfig_
        EditConfig = sender
        EditConfig.CView = "±" & Format(CType(EditConfig.CValue, Double) / 10, "0.0") & "%" & "(±" & NorleNix.SharedFun.GetDoubleNum(CType(BigConfig_1150.ConfigList(5).IndataValue, Double) / 10 * EditConfig.CValue / 1000, 2, NorleNix.SharedFun.Add_Cut.截去) & "Hz)"
    End Sub
    ''' <summary>
    ''' The power shown is BigConfig_1350 entry 2 × CValue / 1000, cut to 1 decimal. For example,
    ''' entry 2 = 200 and CValue = 250 give 25.0% and 200 × 250 / 1000 = 50 kW. The product is
    ''' formed before the conversion to Double.
    ''' </summary>
    Private Sub EditConfig_17_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_17.CValueChange
        Dim EditConfig As UserControl.EditConfig_
        EditConfig = sender
        EditConfig.CView = Format(CType(EditConfig.CValue, Double) / 10, "0.0") & "%" & "(" & NorleNix.SharedFun.GetDoubleNum(CType(BigConfig_1350.ConfigList(2).IndataValue * EditConfig.CValue, Double) / 1000, 1, NorleNix.SharedFun.Add_Cut.截去) & "kW)"
    End Sub
    ''' <summary>
    ''' The voltage shown is BigConfig_1150 entry 1 / 10 × CValue / 100, cut to 1 decimal. For
    ''' example, entry 1 = 4000 and CValue = 50 give ±5.0% and 400 × 50 / 100 = 200 V.
    ''' </summary>
    Private Sub EditConfig_19_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_19.CValueChange
        Dim EditConfig As UserControl.EditConfig_
        EditConfig = sender
        EditConfig.CView = "±" & Format(CType(EditConfig.CValue, Double) / 10, "0.0") & "%" & "(±" & NorleNix.SharedFun.GetDoubleNum(CType(BigConfig_1150.ConfigList(1).IndataValue, Double) / 10 * EditConfig.CValue / 100, 1, NorleNix.SharedFun.Add_Cut.截去) & "V)"
    End Sub
    ''' <summary>
    ''' This uses the same formula as the active-power display, but with BigConfig_1350 entry 3. For
    ''' example, entry 3 = 300 and CValue = 100 give 10.0% and 300 × 100 / 1000 = 30 kvar.
    ''' </summary>
    Private Sub EditConfig_18_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_18.CValueChange
        Dim EditConfig As UserControl.EditConfig_
        EditConfig = sender
        EditConfig.CView = Format(CType(EditConfig.CValue, Double) / 10, "0.0") & "%" & "(" & NorleNix.SharedFun.GetDoubleNum(CType(BigConfig_1350.ConfigList(3).IndataValue * EditConfig.CValue, Double) / 1000, 1, NorleNix.SharedFun.Add_Cut.截去) & "kvar)"
    End Sub
End Class
