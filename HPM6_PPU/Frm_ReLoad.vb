''' <summary>
''' Edits four parallel groups of settings held as numbered entries in BigConfig_1350, plus two
''' access check boxes per group and two rows of four free-text labels held in BigConfig_10000 and
''' BigConfig_20000. ReadValue copies the entries into the controls and WriteValue copies them back
''' in the same layout. Load calls ReadValue once; after that, the shared ReadValueFlag picks which
''' direction runs each time the form is re-enabled, and closing always writes. Group n takes the
''' eleven entries from 145 + 11*(n-1), so group 3 spans 167 to 177.
''' </summary>
Public Class Frm_ReLoad

    Private combs1() As ComboBox
    Private combs2() As ComboBox
    Private Sub Frm_ReLoad_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Both arrays must exist before ReadValue runs, because its placeholder loops walk them.
        ' Left as Nothing, the For Each would throw inside ReadValue's Try, and the blank labels
        ' would get no placeholder.
        combs1 = New ComboBox() {cboStr_1, cboStr_2, cboStr_3, cboStr_4}
        combs2 = New ComboBox() {cboStr_1e, cboStr_2e, cboStr_3e, cboStr_4e}
        ' Item lists are filled before ReadValue because SetComboIndex only selects an index below
        ' Items.Count; with empty lists every stored choice would show as no selection. ComboBox3,
        ' 4, 6 and 8 take each group's first entry. ComboBox1, 2, 5 and 7 take its second entry
        ' (groups 1 to 4 in that order). ComboBox9 to 12 take its ninth entry. Each list is built
        ' from the three language variants passed in.
        AddComboItem(Me.ComboBox3, ParaSet_HPM6_PPU.ReLoad_C, ParaSet_HPM6_PPU.ReLoad_TW, ParaSet_HPM6_PPU.ReLoad_E)
        AddComboItem(Me.ComboBox4, ParaSet_HPM6_PPU.ReLoad_C, ParaSet_HPM6_PPU.ReLoad_TW, ParaSet_HPM6_PPU.ReLoad_E)
        AddComboItem(Me.ComboBox6, ParaSet_HPM6_PPU.ReLoad_C, ParaSet_HPM6_PPU.ReLoad_TW, ParaSet_HPM6_PPU.ReLoad_E)
        AddComboItem(Me.ComboBox8, ParaSet_HPM6_PPU.ReLoad_C, ParaSet_HPM6_PPU.ReLoad_TW, ParaSet_HPM6_PPU.ReLoad_E)

        AddComboItem(Me.ComboBox7, ParaSet_HPM6_PPU.ReLoadSig_C, ParaSet_HPM6_PPU.ReLoadSig_TW, ParaSet_HPM6_PPU.ReLoadSig_E)
        AddComboItem(Me.ComboBox5, ParaSet_HPM6_PPU.ReLoadSig_C, ParaSet_HPM6_PPU.ReLoadSig_TW, ParaSet_HPM6_PPU.ReLoadSig_E)
        AddComboItem(Me.ComboBox2, ParaSet_HPM6_PPU.ReLoadSig_C, ParaSet_HPM6_PPU.ReLoadSig_TW, ParaSet_HPM6_PPU.ReLoadSig_E)
        AddComboItem(Me.ComboBox1, ParaSet_HPM6_PPU.ReLoadSig_C, ParaSet_HPM6_PPU.ReLoadSig_TW, ParaSet_HPM6_PPU.ReLoadSig_E)

        AddComboItem(Me.ComboBox9, ParaSet_HPM6_PPU.ReLoadFailed_C, ParaSet_HPM6_PPU.ReLoadFailed_TW, ParaSet_HPM6_PPU.ReLoadFailed_E)
        AddComboItem(Me.ComboBox10, ParaSet_HPM6_PPU.ReLoadFailed_C, ParaSet_HPM6_PPU.ReLoadFailed_TW, ParaSet_HPM6_PPU.ReLoadFailed_E)
        AddComboItem(Me.ComboBox11, ParaSet_HPM6_PPU.ReLoadFailed_C, ParaSet_HPM6_PPU.ReLoadFailed_TW, ParaSet_HPM6_PPU.ReLoadFailed_E)
        AddComboItem(Me.ComboBox12, ParaSet_HPM6_PPU.ReLoadFailed_C, ParaSet_HPM6_PPU.ReLoadFailed_TW, ParaSet_HPM6_PPU.ReLoadFailed_E)
        '设置语言
        Linguister()
        ' QXShow runs here and again on every re-enable. ReadValue runs here unconditionally, but
        ' on re-enable only when ReadValueFlag is True.
        QXShow(Me.Panel3, Me.Panel7, Me.Panel8)
        ReadValue()
    End Sub

    Private Sub Frm_ReLoad_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Only the change to enabled does anything. ReadValueFlag is state held outside this form.
        ' When it is True, the controls are reloaded from the configs and unsaved edits are lost;
        ' when it is False, the current control values are pushed into the configs instead.
        If Me.Enabled = True Then
            QXShow(Me.Panel3, Me.Panel7, Me.Panel8)
            If ReadValueFlag = True Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_ReLoad_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Writing on close means edits made since the last write reach the config entries even if
        ' the form is never re-enabled.
        WriteValue()
    End Sub

    Private Sub ReadValue()
        ' Any exception stops the read where it occurs and is swallowed, so controls after that
        ' point keep whatever they showed before.
        Try
            ' Each group's two check boxes go with the group's first entry (145, 156, 167, 178).
            ' The box paired with BigConfig_5000 is the one Linguister labels Technician, and the
            ' box paired with BigConfig_5500 is the one labelled Operator. Only this
            ' BigConfig_1350 form is read back, although WriteValue also writes copies into
            ' BigConfig_10000 and BigConfig_20000.
            Me.CheckBox20.Checked = readLevel(BigConfig_1350, 145, BigConfig_5000, 24)
            Me.CheckBox19.Checked = readLevel(BigConfig_1350, 145, BigConfig_5500, 24)
            Me.CheckBox2.Checked = readLevel(BigConfig_1350, 156, BigConfig_5000, 24)
            Me.CheckBox1.Checked = readLevel(BigConfig_1350, 156, BigConfig_5500, 24)
            Me.CheckBox4.Checked = readLevel(BigConfig_1350, 167, BigConfig_5000, 24)
            Me.CheckBox3.Checked = readLevel(BigConfig_1350, 167, BigConfig_5500, 24)
            Me.CheckBox6.Checked = readLevel(BigConfig_1350, 178, BigConfig_5000, 24)
            Me.CheckBox5.Checked = readLevel(BigConfig_1350, 178, BigConfig_5500, 24)
            ' A value of 2 or 3 in BigConfig_2400 entry 65 makes the four rated-power fields
            ' (EditConfig_2, 9, 14 and 19) show kVA; any other value gives kW. The numeric range
            ' text is the same either way. Because this runs on every ReadValue, a change to entry
            ' 65 made elsewhere shows up the next time the form reloads.
            If BigConfig_2400.ConfigList(65).IndataValue = 2 Or BigConfig_2400.ConfigList(65).IndataValue = 3 Then
                EditConfig_2.CRange = "(0-60000)kVA"
                EditConfig_9.CRange = "(0-60000)kVA"
                EditConfig_14.CRange = "(0-60000)kVA"
                EditConfig_19.CRange = "(0-60000)kVA"
                EditConfig_2.CUnit = "kVA"
                EditConfig_9.CUnit = "kVA"
                EditConfig_14.CUnit = "kVA"
                EditConfig_19.CUnit = "kVA"
            Else
                EditConfig_2.CRange = "(0-60000)kW"
                EditConfig_9.CRange = "(0-60000)kW"
                EditConfig_14.CRange = "(0-60000)kW"
                EditConfig_19.CRange = "(0-60000)kW"
                EditConfig_2.CUnit = "kW"
                EditConfig_9.CUnit = "kW"
                EditConfig_14.CUnit = "kW"
                EditConfig_19.CUnit = "kW"
            End If
            ' A stored value outside the combo's item list leaves that combo with nothing
            ' selected, so the controls after it still load; WriteValue keeps that stored value.
            SetComboIndex(ComboBox3, BigConfig_1350.ConfigList(145).IndataValue)
            SetComboIndex(ComboBox1, BigConfig_1350.ConfigList(146).IndataValue)
            ' After the two combos, five fields take base+2 to base+6; for group 1 (base 145) that
            ' is 147 to 151. Control numbers do not follow entry order: in group 2, EditConfig_10
            ' takes 158 and EditConfig_6 takes 162.
            EditConfig_1.CValue = BigConfig_1350.ConfigList(147).IndataValue
            EditConfig_2.CValue = BigConfig_1350.ConfigList(148).IndataValue
            EditConfig_3.CValue = BigConfig_1350.ConfigList(149).IndataValue
            EditConfig_4.CValue = BigConfig_1350.ConfigList(150).IndataValue
            EditConfig_5.CValue = BigConfig_1350.ConfigList(151).IndataValue
            SetComboIndex(ComboBox4, BigConfig_1350.ConfigList(156).IndataValue)
            SetComboIndex(ComboBox2, BigConfig_1350.ConfigList(157).IndataValue)
            EditConfig_10.CValue = BigConfig_1350.ConfigList(158).IndataValue
            EditConfig_9.CValue = BigConfig_1350.ConfigList(159).IndataValue
            EditConfig_8.CValue = BigConfig_1350.ConfigList(160).IndataValue
            EditConfig_7.CValue = BigConfig_1350.ConfigList(161).IndataValue
            EditConfig_6.CValue = BigConfig_1350.ConfigList(162).IndataValue
            SetComboIndex(ComboBox6, BigConfig_1350.ConfigList(167).IndataValue)
            SetComboIndex(ComboBox5, BigConfig_1350.ConfigList(168).IndataValue)
            EditConfig_15.CValue = BigConfig_1350.ConfigList(169).IndataValue
            EditConfig_14.CValue = BigConfig_1350.ConfigList(170).IndataValue
            EditConfig_13.CValue = BigConfig_1350.ConfigList(171).IndataValue
            EditConfig_12.CValue = BigConfig_1350.ConfigList(172).IndataValue
            EditConfig_11.CValue = BigConfig_1350.ConfigList(173).IndataValue
            SetComboIndex(ComboBox8, BigConfig_1350.ConfigList(178).IndataValue)
            SetComboIndex(ComboBox7, BigConfig_1350.ConfigList(179).IndataValue)
            EditConfig_20.CValue = BigConfig_1350.ConfigList(180).IndataValue
            EditConfig_19.CValue = BigConfig_1350.ConfigList(181).IndataValue
            EditConfig_18.CValue = BigConfig_1350.ConfigList(182).IndataValue
            EditConfig_17.CValue = BigConfig_1350.ConfigList(183).IndataValue
            EditConfig_16.CValue = BigConfig_1350.ConfigList(184).IndataValue
            ' The eighth entry of each group (base+7: 152, 163, 174, 185) is read here, out of
            ' group order, into EditConfig_21 to 24. Linguister names these the request failure
            ' time.
            EditConfig_21.CValue = BigConfig_1350.ConfigList(152).IndataValue
            EditConfig_22.CValue = BigConfig_1350.ConfigList(163).IndataValue
            EditConfig_23.CValue = BigConfig_1350.ConfigList(174).IndataValue
            EditConfig_24.CValue = BigConfig_1350.ConfigList(185).IndataValue
            ' Entry base+8 of each group (153, 164, 175, 186) goes to ComboBox9 to 12, whose item
            ' lists come from the ReLoadFailed set.
            SetComboIndex(ComboBox9, BigConfig_1350.ConfigList(153).IndataValue)
            SetComboIndex(ComboBox10, BigConfig_1350.ConfigList(164).IndataValue)
            SetComboIndex(ComboBox11, BigConfig_1350.ConfigList(175).IndataValue)
            SetComboIndex(ComboBox12, BigConfig_1350.ConfigList(186).IndataValue)
            ' Entries base+9 and base+10 are the fields Linguister names ID and Priority. From
            ' group 2 on, the control numbers run opposite to entry order: EditConfig_28 (ID)
            ' takes 165 and EditConfig_27 (Priority) takes 166.
            EditConfig_25.CValue = BigConfig_1350.ConfigList(154).IndataValue
            EditConfig_26.CValue = BigConfig_1350.ConfigList(155).IndataValue
            EditConfig_28.CValue = BigConfig_1350.ConfigList(165).IndataValue
            EditConfig_27.CValue = BigConfig_1350.ConfigList(166).IndataValue
            EditConfig_30.CValue = BigConfig_1350.ConfigList(176).IndataValue
            EditConfig_29.CValue = BigConfig_1350.ConfigList(177).IndataValue
            EditConfig_32.CValue = BigConfig_1350.ConfigList(187).IndataValue
            EditConfig_31.CValue = BigConfig_1350.ConfigList(188).IndataValue

            '读取字符
            cboStr_1.Text = stringFromConfig(BigConfig_10000, 1005, 15, False)
            ' Each label takes 15 entries starting at 1005 + 15*(n-1), so label 2 spans 1020 to
            ' 1034 and label 4 starts at 1050. The second row of boxes uses the same offsets in
            ' BigConfig_20000.
            cboStr_2.Text = stringFromConfig(BigConfig_10000, 1020, 15, False)
            cboStr_3.Text = stringFromConfig(BigConfig_10000, 1035, 15, False)
            cboStr_4.Text = stringFromConfig(BigConfig_10000, 1050, 15, False)

            cboStr_1e.Text = stringFromConfig(BigConfig_20000, 1005, 15, False)
            cboStr_2e.Text = stringFromConfig(BigConfig_20000, 1020, 15, False)
            cboStr_3e.Text = stringFromConfig(BigConfig_20000, 1035, 15, False)
            cboStr_4e.Text = stringFromConfig(BigConfig_20000, 1050, 15, False)

            ' A blank or all-space label is replaced by grey text so the box is not empty on
            ' screen. The first-row MouseClick handler clears that text when the box is clicked.
            For Each comb As ComboBox In combs1
                If Len(Trim(comb.Text)) = 0 Then
                    comb.Text = Info1(info_Text.输入显示内容)
                    comb.ForeColor = Color.FromArgb(124, 124, 124)
                Else
                    comb.ForeColor = Color.Black
                End If

            Next
            ' The second row uses info_Text_E(47) as its grey text, which GetStr maps back to an
            ' empty string before the label is written.
            For Each comb As ComboBox In combs2
                If Len(Trim(comb.Text)) = 0 Then
                    comb.Text = info_Text_E(47)
                    comb.ForeColor = Color.FromArgb(124, 124, 124)
                Else
                    comb.ForeColor = Color.Black
                End If

            Next

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Mirrors ReadValue entry for entry, and any change must be made in both. A combo with nothing
    ''' selected keeps the stored value. Any exception stops the write where it occurs and is swallowed, so later
    ''' entries keep their old values.
    ''' </summary>
    Private Sub WriteValue()
        Try
            ' Check-box permissions are written only for users at level 9. For anyone else the
            ' boxes' states are dropped, and the next ReadValue restores the stored ones.
            If NorleNix.Common.UserQX = 9 Then
                writeLevel(BigConfig_1350, 145, BigConfig_5000, 24, Me.CheckBox20.Checked, 9)
                writeLevel(BigConfig_1350, 145, BigConfig_5500, 24, Me.CheckBox19.Checked, 9)

                ' Each check box is also written to a second place: rows 67 to 70 for groups 1 to
                ' 4, at 228. The technician box goes to BigConfig_10000 with BigConfig_5000, and
                ' the operator box goes to BigConfig_20000 with BigConfig_5500. ReadValue never
                ' reads these copies.
                writeLevel(BigConfig_10000, 67, BigConfig_5000, 228, Me.CheckBox20.Checked, 1)
                writeLevel(BigConfig_20000, 67, BigConfig_5500, 228, Me.CheckBox19.Checked, 1)

                writeLevel(BigConfig_1350, 156, BigConfig_5000, 24, Me.CheckBox2.Checked, 9)
                writeLevel(BigConfig_1350, 156, BigConfig_5500, 24, Me.CheckBox1.Checked, 9)

                writeLevel(BigConfig_10000, 68, BigConfig_5000, 228, Me.CheckBox2.Checked, 1)
                writeLevel(BigConfig_20000, 68, BigConfig_5500, 228, Me.CheckBox1.Checked, 1)

                writeLevel(BigConfig_1350, 167, BigConfig_5000, 24, Me.CheckBox4.Checked, 9)
                writeLevel(BigConfig_1350, 167, BigConfig_5500, 24, Me.CheckBox3.Checked, 9)

                writeLevel(BigConfig_10000, 69, BigConfig_5000, 228, Me.CheckBox4.Checked, 1)
                writeLevel(BigConfig_20000, 69, BigConfig_5500, 228, Me.CheckBox3.Checked, 1)

                writeLevel(BigConfig_1350, 178, BigConfig_5000, 24, Me.CheckBox6.Checked, 9)
                writeLevel(BigConfig_1350, 178, BigConfig_5500, 24, Me.CheckBox5.Checked, 9)

                writeLevel(BigConfig_10000, 70, BigConfig_5000, 228, Me.CheckBox6.Checked, 1)
                writeLevel(BigConfig_20000, 70, BigConfig_5500, 228, Me.CheckBox5.Checked, 1)
            End If
            ' Passing the current entry into ComboValue is what lets an unselected combo write the
            ' old value back unchanged. Example: entry 145 holds 7 but ComboBox3 has three items.
            ' SetComboIndex left the combo at -1, so 7 is written back rather than lost.
            BigConfig_1350.ConfigList(145).IndataValue = ComboValue(ComboBox3, BigConfig_1350.ConfigList(145).IndataValue)
            BigConfig_1350.ConfigList(146).IndataValue = ComboValue(ComboBox1, BigConfig_1350.ConfigList(146).IndataValue)
            BigConfig_1350.ConfigList(147).IndataValue = EditConfig_1.CValue
            BigConfig_1350.ConfigList(148).IndataValue = EditConfig_2.CValue
            BigConfig_1350.ConfigList(149).IndataValue = EditConfig_3.CValue
            BigConfig_1350.ConfigList(150).IndataValue = EditConfig_4.CValue
            BigConfig_1350.ConfigList(151).IndataValue = EditConfig_5.CValue
            BigConfig_1350.ConfigList(156).IndataValue = ComboValue(ComboBox4, BigConfig_1350.ConfigList(156).IndataValue)
            BigConfig_1350.ConfigList(157).IndataValue = ComboValue(ComboBox2, BigConfig_1350.ConfigList(157).IndataValue)
            BigConfig_1350.ConfigList(158).IndataValue = EditConfig_10.CValue
            BigConfig_1350.ConfigList(159).IndataValue = EditConfig_9.CValue
            BigConfig_1350.ConfigList(160).IndataValue = EditConfig_8.CValue
            BigConfig_1350.ConfigList(161).IndataValue = EditConfig_7.CValue
            BigConfig_1350.ConfigList(162).IndataValue = EditConfig_6.CValue
            BigConfig_1350.ConfigList(167).IndataValue = ComboValue(ComboBox6, BigConfig_1350.ConfigList(167).IndataValue)
            BigConfig_1350.ConfigList(168).IndataValue = ComboValue(ComboBox5, BigConfig_1350.ConfigList(168).IndataValue)
            BigConfig_1350.ConfigList(169).IndataValue = EditConfig_15.CValue
            BigConfig_1350.ConfigList(170).IndataValue = EditConfig_14.CValue
            BigConfig_1350.ConfigList(171).IndataValue = EditConfig_13.CValue
            BigConfig_1350.ConfigList(172).IndataValue = EditConfig_12.CValue
            BigConfig_1350.ConfigList(173).IndataValue = EditConfig_11.CValue
            BigConfig_1350.ConfigList(178).IndataValue = ComboValue(ComboBox8, BigConfig_1350.ConfigList(178).IndataValue)
            BigConfig_1350.ConfigList(179).IndataValue = ComboValue(ComboBox7, BigConfig_1350.ConfigList(179).IndataValue)
            BigConfig_1350.ConfigList(180).IndataValue = EditConfig_20.CValue
            BigConfig_1350.ConfigList(181).IndataValue = EditConfig_19.CValue
            BigConfig_1350.ConfigList(182).IndataValue = EditConfig_18.CValue
            BigConfig_1350.ConfigList(183).IndataValue = EditConfig_17.CValue
            BigConfig_1350.ConfigList(184).IndataValue = EditConfig_16.CValue
            ' The base+7 entries are written here in the same out-of-group order in which
            ' ReadValue reads them, so each EditConfig_21 to 24 stays tied to its own group.
            BigConfig_1350.ConfigList(152).IndataValue = EditConfig_21.CValue
            BigConfig_1350.ConfigList(163).IndataValue = EditConfig_22.CValue
            BigConfig_1350.ConfigList(174).IndataValue = EditConfig_23.CValue
            BigConfig_1350.ConfigList(185).IndataValue = EditConfig_24.CValue
            BigConfig_1350.ConfigList(153).IndataValue = ComboValue(ComboBox9, BigConfig_1350.ConfigList(153).IndataValue)
            BigConfig_1350.ConfigList(164).IndataValue = ComboValue(ComboBox10, BigConfig_1350.ConfigList(164).IndataValue)
            BigConfig_1350.ConfigList(175).IndataValue = ComboValue(ComboBox11, BigConfig_1350.ConfigList(175).IndataValue)
            BigConfig_1350.ConfigList(186).IndataValue = ComboValue(ComboBox12, BigConfig_1350.ConfigList(186).IndataValue)
            BigConfig_1350.ConfigList(154).IndataValue = EditConfig_25.CValue
            BigConfig_1350.ConfigList(155).IndataValue = EditConfig_26.CValue
            BigConfig_1350.ConfigList(165).IndataValue = EditConfig_28.CValue
            BigConfig_1350.ConfigList(166).IndataValue = EditConfig_27.CValue
            BigConfig_1350.ConfigList(176).IndataValue = EditConfig_30.CValue
            BigConfig_1350.ConfigList(177).IndataValue = EditConfig_29.CValue
            BigConfig_1350.ConfigList(187).IndataValue = EditConfig_32.CValue
            BigConfig_1350.ConfigList(188).IndataValue = EditConfig_31.CValue
            '写入字符
            string2Config(GetStr(cboStr_1.Text), BigConfig_10000, 1005, 15)
            ' GetStr turns grey text back into an empty string, so a box still showing it stores
            ' an empty label. The labels are written last, so an exception in any numeric write
            ' above leaves all eight labels unchanged.
            string2Config(GetStr(cboStr_2.Text), BigConfig_10000, 1020, 15)
            string2Config(GetStr(cboStr_3.Text), BigConfig_10000, 1035, 15)
            string2Config(GetStr(cboStr_4.Text), BigConfig_10000, 1050, 15)
            string2Config(GetStr(cboStr_1e.Text), BigConfig_20000, 1005, 15)
            string2Config(GetStr(cboStr_2e.Text), BigConfig_20000, 1020, 15)
            string2Config(GetStr(cboStr_3e.Text), BigConfig_20000, 1035, 15)
            string2Config(GetStr(cboStr_4e.Text), BigConfig_20000, 1050, 15)

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Returns an empty string when the text equals entry 47 of info_Text_C, info_Text_TW or
    ''' info_Text_E, so that text is caught in any of the three languages. Any other text, including
    ''' an already empty one, passes through unchanged.
    ''' </summary>
    Private Function GetStr(ByVal tempStr As String) As String
        If tempStr = info_Text_C(47) Or tempStr = info_Text_TW(47) Or tempStr = info_Text_E(47) Then
            Return ""
        Else
            Return tempStr
        End If

    End Function

    ''' <summary>
    ''' Stored value 2 with a three-item list selects index 2. A stored 3, or any negative value,
    ''' sets -1, so the combo shows nothing instead of raising an exception out of ReadValue.
    ''' </summary>
    Private Sub SetComboIndex(ByVal comb As ComboBox, ByVal index As Integer)
        If index >= 0 AndAlso index < comb.Items.Count Then
            comb.SelectedIndex = index
        Else
            comb.SelectedIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' The selection index itself is the stored value, so choosing the second item writes 1. With
    ''' nothing selected (-1), the value passed in is returned, so the entry is not overwritten.
    ''' </summary>
    Private Function ComboValue(ByVal comb As ComboBox, ByVal stored As UInt16) As UInt16
        If comb.SelectedIndex < 0 Then Return stored
        Return comb.SelectedIndex
    End Function

    ''' <summary>
    ''' Sets every group caption, label, check-box text and field name from the current language;
    ''' any language other than simplified or traditional Chinese gets English. Each branch must set
    ''' the same controls, because a control missed in one branch keeps whatever text it had before.
    ''' Label13 to Label20 receive the same two captions in every branch.
    ''' </summary>
    Public Sub Linguister()
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            '技术员
            CheckBox20.Text = "技术员"
            CheckBox2.Text = "技术员"
            CheckBox4.Text = "技术员"
            CheckBox6.Text = "技术员"

            '操作员
            CheckBox19.Text = "操作员"
            CheckBox1.Text = "操作员"
            CheckBox3.Text = "操作员"
            CheckBox5.Text = "操作员"

            GroupBox3.Text = "重载"
            GroupBox1.Text = "重载1"
            Label3.Text = "反馈类型选择"
            Label1.Text = "询问信号选择"

            EditConfig_25.CName = "ID"
            EditConfig_26.CName = "优先级"
            ' Field names are not assigned in control-number order. In group 1, EditConfig_2 is
            ' rated power and EditConfig_1 is enquiry power. In groups 2 to 4, the lower number
            ' (9, 14, 19) is rated power and the higher (10, 15, 20) is enquiry power. ReadValue's
            ' kVA/kW switch targets 2, 9, 14 and 19 to match.
            EditConfig_2.CName = "额定功率"
            EditConfig_1.CName = "询问功率"
            EditConfig_3.CName = "稳定时间"
            EditConfig_4.CName = "应答时间"
            EditConfig_5.CName = "反馈失败时间"
            EditConfig_21.CName = "请求失败时间"
            Label9.Text = "请求失败动作"

            Label13.Text = "中文"
            Label14.Text = "English"

            GroupBox2.Text = "重载2"
            Label4.Text = "反馈类型选择"
            Label2.Text = "询问信号选择"

            EditConfig_28.CName = "ID"
            EditConfig_27.CName = "优先级"
            EditConfig_9.CName = "额定功率"
            EditConfig_10.CName = "询问功率"
            EditConfig_8.CName = "稳定时间"
            EditConfig_7.CName = "应答时间"
            EditConfig_6.CName = "反馈失败时间"
            EditConfig_22.CName = "请求失败时间"
            Label10.Text = "请求失败动作"

            Label15.Text = "中文"
            Label16.Text = "English"

            GroupBox4.Text = "重载3"
            Label6.Text = "反馈类型选择"
            Label5.Text = "询问信号选择"

            EditConfig_30.CName = "ID"
            EditConfig_29.CName = "优先级"
            EditConfig_14.CName = "额定功率"
            EditConfig_15.CName = "询问功率"
            EditConfig_13.CName = "稳定时间"
            EditConfig_12.CName = "应答时间"
            EditConfig_11.CName = "反馈失败时间"
            EditConfig_23.CName = "请求失败时间"
            Label11.Text = "请求失败动作"

            Label18.Text = "中文"
            Label17.Text = "English"

            GroupBox5.Text = "重载4"
            Label8.Text = "反馈类型选择"
            Label7.Text = "询问信号选择"

            EditConfig_32.CName = "ID"
            EditConfig_31.CName = "优先级"
            EditConfig_19.CName = "额定功率"
            EditConfig_20.CName = "询问功率"
            EditConfig_18.CName = "稳定时间"
            EditConfig_17.CName = "应答时间"
            EditConfig_16.CName = "反馈失败时间"
            EditConfig_24.CName = "请求失败时间"
            Label12.Text = "请求失败动作"

            Label20.Text = "中文"
            Label19.Text = "English"

        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            '技术员
            CheckBox20.Text = "技術員"
            CheckBox2.Text = "技術員"
            CheckBox4.Text = "技術員"
            CheckBox6.Text = "技術員"

            '操作员
            CheckBox19.Text = "操作員"
            CheckBox1.Text = "操作員"
            CheckBox3.Text = "操作員"
            CheckBox5.Text = "操作員"

            GroupBox3.Text = "重載"
            GroupBox1.Text = "重載1"
            Label3.Text = "反饋類型選擇"
            Label1.Text = "詢問信號選擇"

            EditConfig_25.CName = "ID"
            EditConfig_26.CName = "優先級"
            EditConfig_2.CName = "額定功率"
            EditConfig_1.CName = "詢問功率"
            EditConfig_3.CName = "穩定時間"
            EditConfig_4.CName = "應答時間"
            EditConfig_5.CName = "反饋失敗時間"
            EditConfig_21.CName = "請求失敗時間"
            Label9.Text = "請求失敗動作"

            Label13.Text = "中文"
            Label14.Text = "English"

            GroupBox2.Text = "重載2"
            Label4.Text = "反饋類型選擇"
            Label2.Text = "詢問信號選擇"

            EditConfig_28.CName = "ID"
            EditConfig_27.CName = "優先級"
            EditConfig_9.CName = "額定功率"
            EditConfig_10.CName = "詢問功率"
            EditConfig_8.CName = "穩定時間"
            EditConfig_7.CName = "應答時間"
            EditConfig_6.CName = "反饋失敗時間"
            EditConfig_22.CName = "請求失敗時間"
            Label10.Text = "請求失敗動作"

            Label15.Text = "中文"
            Label16.Text = "English"

            GroupBox4.Text = "重載3"
            Label6.Text = "反饋類型選擇"
            Label5.Text = "詢問信號選擇"

            EditConfig_30.CName = "ID"
            EditConfig_29.CName = "優先級"
            EditConfig_14.CName = "額定功率"
            EditConfig_15.CName = "詢問功率"
            EditConfig_13.CName = "穩定時間"
            EditConfig_12.CName = "應答時間"
            EditConfig_11.CName = "反饋失敗時間"
            EditConfig_23.CName = "請求失敗時間"
            Label11.Text = "請求失敗動作"

            Label18.Text = "中文"
            Label17.Text = "English"

            GroupBox5.Text = "重載4"
            Label8.Text = "反饋類型選擇"
            Label7.Text = "詢問信號選擇"

            EditConfig_32.CName = "ID"
            EditConfig_31.CName = "優先級"
            EditConfig_19.CName = "額定功率"
            EditConfig_20.CName = "詢問功率"
            EditConfig_18.CName = "穩定時間"
            EditConfig_17.CName = "應答時間"
            EditConfig_16.CName = "反饋失敗時間"
            EditConfig_24.CName = "請求失敗時間"
            Label12.Text = "請求失敗動作"

            Label20.Text = "中文"
            Label19.Text = "English"
        Else
            '技术员
            CheckBox20.Text = "Technician"
            CheckBox2.Text = "Technician"
            CheckBox4.Text = "Technician"
            CheckBox6.Text = "Technician"

            '操作员
            CheckBox19.Text = "Operator"
            CheckBox1.Text = "Operator"
            CheckBox3.Text = "Operator"
            CheckBox5.Text = "Operator"

            GroupBox3.Text = "Heavy Load"
            GroupBox1.Text = "Heavy Load 1"
            Label3.Text = "Feedback Type"
            Label1.Text = "Enquiry Signal"

            EditConfig_25.CName = "ID"
            EditConfig_26.CName = "Priority"
            EditConfig_2.CName = "Rated power"
            EditConfig_1.CName = "Ask about power"
            EditConfig_3.CName = "Stability time"
            EditConfig_4.CName = "Response time"
            EditConfig_5.CName = "Feedback failure time"
            EditConfig_21.CName = "Request failure time"
            Label9.Text = "Request failed action"

            Label13.Text = "中文"
            Label14.Text = "English"

            GroupBox2.Text = "Heavy Load 2"
            Label4.Text = "Feedback Type"
            Label2.Text = "Enquiry Signal"

            EditConfig_28.CName = "ID"
            EditConfig_27.CName = "Priority"
            EditConfig_9.CName = "Rated power"
            EditConfig_10.CName = "Ask about power"
            EditConfig_8.CName = "Stability time"
            EditConfig_7.CName = "Response time"
            EditConfig_6.CName = "Feedback failure time"
            EditConfig_22.CName = "Request failure time"
            Label10.Text = "Request failed action"

            Label15.Text = "中文"
            Label16.Text = "English"

            GroupBox4.Text = "Heavy Load 3"
            Label6.Text = "Feedback Type"
            Label5.Text = "Enquiry Signal"

            EditConfig_30.CName = "ID"
            EditConfig_29.CName = "Priority"
            EditConfig_14.CName = "Rated power"
            EditConfig_15.CName = "Ask about power"
            EditConfig_13.CName = "Stability time"
            EditConfig_12.CName = "Response time"
            EditConfig_11.CName = "Feedback failure time"
            EditConfig_23.CName = "Request failure time"
            Label11.Text = "Request failed action"

            Label18.Text = "中文"
            Label17.Text = "English"

            GroupBox5.Text = "Heavy Load 4"
            Label8.Text = "Feedback Type"
            Label7.Text = "Enquiry Signal"

            EditConfig_32.CName = "ID"
            EditConfig_31.CName = "Priority"
            EditConfig_19.CName = "Rated power"
            EditConfig_20.CName = "Ask about power"
            EditConfig_18.CName = "Stability time"
            EditConfig_17.CName = "Response time"
            EditConfig_16.CName = "Feedback failure time"
            EditConfig_24.CName = "Request failure time"
            Label12.Text = "Request failed action"

            Label20.Text = "中文"
            Label19.Text = "English"
        End If
    End Sub

    Private Sub cboStr_1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboStr_4.MouseClick, cboStr_3.MouseClick, cboStr_2.MouseClick, cboStr_1.MouseClick
        ' Clicking a first-row box that still shows its grey text empties it and restores black
        ' text, so typing starts from a blank box. Text the user entered is left alone.
        Dim comb As ComboBox = DirectCast(sender, ComboBox)
        If comb.Text = Info1(info_Text.输入显示内容) Then
            comb.Text = ""
            comb.ForeColor = Color.Black
        End If


    End Sub
    Private Sub ComboBox1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboStr_4e.MouseClick, cboStr_3e.MouseClick, cboStr_2e.MouseClick, cboStr_1e.MouseClick
        ' Works like the first-row handler but compares with info_Text_E(47), the text ReadValue
        ' puts in blank second-row boxes.
        Dim comb As ComboBox = DirectCast(sender, ComboBox)
        If comb.Text = info_Text_E(47) Then
            comb.Text = ""
            comb.ForeColor = Color.Black
        End If
    End Sub

    Private Sub cboStr_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStr_4.TextChanged, cboStr_3.TextChanged, cboStr_2.TextChanged, cboStr_1.TextChanged
        Dim comb As ComboBox = DirectCast(sender, ComboBox)
        ' The check is skipped while the grey text is shown, so only user text is passed to
        ' ChkTxtMaxByte_UTF8 with the limit of 30. ReadValue sets the grey text through Text, so
        ' this handler also fires during a read.
        If comb.Text <> Info1(info_Text.输入显示内容) Then
            ChkTxtMaxByte_UTF8(sender, 30)
        End If

    End Sub
    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStr_4e.TextChanged, cboStr_3e.TextChanged, cboStr_2e.TextChanged, cboStr_1e.TextChanged
        Dim comb As ComboBox = DirectCast(sender, ComboBox)
        ' Second-row counterpart of the check above, keyed on info_Text_E(47).
        If comb.Text <> info_Text_E(47) Then
            ChkTxtMaxByte_UTF8(sender, 30)
        End If
    End Sub

    Private Sub EditConfig_2_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_2.CValueChange

    End Sub

    Private Sub EditConfig_9_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_9.CValueChange

    End Sub

    Private Sub EditConfig_14_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_14.CValueChange

    End Sub

    Private Sub EditConfig_19_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_19.CValueChange

    End Sub
End Class
