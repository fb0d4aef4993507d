' Copies the settings of ten input points from the form's controls into shared configuration
' tables. Each point's type, subtype, range, action, TrackBar value and packed enable flags go
' into six consecutive BigConfig_1800 entries. Its two texts go into 15-wide slots of
' BigConfig_10000 and BigConfig_20000, and its chosen type goes into the selectindex buffer.
' PYindex shifts the BigConfig_1800 block, while DIN16Num picks which group of ten points is
' written in the other tables and in selectindex, so both must already match the current group
' when WriteValue runs. Only when UserQX is 9 are the checkbox flags first passed through
' writeLevel; GetStr blanks a placeholder text before it is stored.
Imports System.Math
Imports NorleNix.Common
Imports HPM6_PPU.Common_HPM6_PPU
Imports HPM6_PPU.Mod_File_Operator
Partial Friend Class Frm_Input
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All writes sit in one Try block with no rollback, so an exception part way leaves the
    ''' earlier entries changed and the later ones untouched.
    ''' </summary>
    Private Sub WriteValue()
        Try

            ' 设置控件时可以直接赋值，不用转换格式
            If UserQX = 9 Then '仪表厂家，允许修改验证界面的参数
                ' Each point gets four writeLevel calls: two into BigConfig_1800 at the point's
                ' first entry k*6 + PYindex (with 54 and 6), and two into BigConfig_10000 /
                ' BigConfig_20000 at k + DIN16Num*10 (with 228 and 1). Point 1 pairs CheckBox21
                ' with BigConfig_5000 and CheckBox22 with BigConfig_5500.
                writeLevel(BigConfig_1800, 0 + PYindex, BigConfig_5000, 54, CheckBox21.Checked, 6) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_1800, 0 + PYindex, BigConfig_5500, 54, CheckBox22.Checked, 6) '仪表厂家，允许修改验证功能

                ' One entry per point here, so DIN16Num 0 covers entries 0 to 9 and DIN16Num 1
                ' covers 10 to 19; the box sent with BigConfig_5000 above is the one sent to
                ' BigConfig_10000, and the BigConfig_5500 box goes to BigConfig_20000.
                writeLevel(BigConfig_10000, 0 + DIN16Num * 10, BigConfig_5000, 228, CheckBox21.Checked, 1) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_20000, 0 + DIN16Num * 10, BigConfig_5500, 228, CheckBox22.Checked, 1) '仪表厂家，允许修改验证功能

                ' From point 2 on, the even-numbered box of each pair goes with BigConfig_5000 and
                ' the odd-numbered one with BigConfig_5500. Example: point 2 with PYindex 0 and
                ' DIN16Num 1 writes BigConfig_1800 entry 6 and entry 11 of the other two tables.
                writeLevel(BigConfig_1800, 6 + PYindex, BigConfig_5000, 54, CheckBox24.Checked, 6) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_1800, 6 + PYindex, BigConfig_5500, 54, CheckBox23.Checked, 6) '仪表厂家，允许修改验证功能

                writeLevel(BigConfig_10000, 1 + DIN16Num * 10, BigConfig_5000, 228, CheckBox24.Checked, 1) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_20000, 1 + DIN16Num * 10, BigConfig_5500, 228, CheckBox23.Checked, 1) '仪表厂家，允许修改验证功能

                writeLevel(BigConfig_1800, 12 + PYindex, BigConfig_5000, 54, CheckBox26.Checked, 6) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_1800, 12 + PYindex, BigConfig_5500, 54, CheckBox25.Checked, 6) '仪表厂家，允许修改验证功能

                writeLevel(BigConfig_10000, 2 + DIN16Num * 10, BigConfig_5000, 228, CheckBox26.Checked, 1) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_20000, 2 + DIN16Num * 10, BigConfig_5500, 228, CheckBox25.Checked, 1) '仪表厂家，允许修改验证功能

                writeLevel(BigConfig_1800, 18 + PYindex, BigConfig_5000, 54, CheckBox28.Checked, 6) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_1800, 18 + PYindex, BigConfig_5500, 54, CheckBox27.Checked, 6) '仪表厂家，允许修改验证功能

                writeLevel(BigConfig_10000, 3 + DIN16Num * 10, BigConfig_5000, 228, CheckBox28.Checked, 1) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_20000, 3 + DIN16Num * 10, BigConfig_5500, 228, CheckBox27.Checked, 1) '仪表厂家，允许修改验证功能

                writeLevel(BigConfig_1800, 24 + PYindex, BigConfig_5000, 54, CheckBox30.Checked, 6) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_1800, 24 + PYindex, BigConfig_5500, 54, CheckBox29.Checked, 6) '仪表厂家，允许修改验证功能

                writeLevel(BigConfig_10000, 4 + DIN16Num * 10, BigConfig_5000, 228, CheckBox30.Checked, 1) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_20000, 4 + DIN16Num * 10, BigConfig_5500, 228, CheckBox29.Checked, 1) '仪表厂家，允许修改验证功能

                writeLevel(BigConfig_1800, 30 + PYindex, BigConfig_5000, 54, CheckBox32.Checked, 6) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_1800, 30 + PYindex, BigConfig_5500, 54, CheckBox31.Checked, 6) '仪表厂家，允许修改验证功能

                writeLevel(BigConfig_10000, 5 + DIN16Num * 10, BigConfig_5000, 228, CheckBox32.Checked, 1) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_20000, 5 + DIN16Num * 10, BigConfig_5500, 228, CheckBox31.Checked, 1) '仪表厂家，允许修改验证功能

                writeLevel(BigConfig_1800, 36 + PYindex, BigConfig_5000, 54, CheckBox34.Checked, 6) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_1800, 36 + PYindex, BigConfig_5500, 54, CheckBox33.Checked, 6) '仪表厂家，允许修改验证功能

                writeLevel(BigConfig_10000, 6 + DIN16Num * 10, BigConfig_5000, 228, CheckBox34.Checked, 1) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_20000, 6 + DIN16Num * 10, BigConfig_5500, 228, CheckBox33.Checked, 1) '仪表厂家，允许修改验证功能

                writeLevel(BigConfig_1800, 42 + PYindex, BigConfig_5000, 54, CheckBox36.Checked, 6) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_1800, 42 + PYindex, BigConfig_5500, 54, CheckBox35.Checked, 6) '仪表厂家，允许修改验证功能

                writeLevel(BigConfig_10000, 7 + DIN16Num * 10, BigConfig_5000, 228, CheckBox36.Checked, 1) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_20000, 7 + DIN16Num * 10, BigConfig_5500, 228, CheckBox35.Checked, 1) '仪表厂家，允许修改验证功能

                writeLevel(BigConfig_1800, 48 + PYindex, BigConfig_5000, 54, CheckBox38.Checked, 6) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_1800, 48 + PYindex, BigConfig_5500, 54, CheckBox37.Checked, 6) '仪表厂家，允许修改验证功能

                writeLevel(BigConfig_10000, 8 + DIN16Num * 10, BigConfig_5000, 228, CheckBox38.Checked, 1) '仪表厂家，允许修改验证功能
                writeLevel(BigConfig_20000, 8 + DIN16Num * 10, BigConfig_5500, 228, CheckBox37.Checked, 1) '仪表厂家，允许修改验证功能

                ' The tenth point closes the pattern: entry 54 + PYindex in BigConfig_1800 and 9 +
                ' DIN16Num*10, the last slot of the group, in the other tables.
                writeLevel(BigConfig_1800, 54 + PYindex, BigConfig_5000, 54, CheckBox40.Checked, 6) '功能测试使能
                writeLevel(BigConfig_1800, 54 + PYindex, BigConfig_5500, 54, CheckBox39.Checked, 6) '功能测试使能

                writeLevel(BigConfig_10000, 9 + DIN16Num * 10, BigConfig_5000, 228, CheckBox40.Checked, 1) '功能测试使能
                writeLevel(BigConfig_20000, 9 + DIN16Num * 10, BigConfig_5500, 228, CheckBox39.Checked, 1) '功能测试使能
            End If
            ' 开始写值
            ' ===============================================
            ' 修改验证界面的设置中涉及到偏移的参数，可以修改的数据，仪表厂家具有全部修改的权限
            BigConfig_1800.ConfigList(4 + PYindex).IndataValue = CType(TrackBar1.Value, UInt16) '灵敏度AD码值
            ' Each point owns six consecutive ConfigList entries from k*6 + PYindex: +0 cboInput,
            ' +1 cboInputAv, +2 cboInputRanage, +3 cboAction, +4 TrackBar, +5 the setEnableInfo
            ' result. Example: point 3 with PYindex 0 uses entries 12 to 17, and TrackBar3 lands
            ' in 16. Under the default overflow checking, a negative TrackBar value makes the
            ' UInt16 conversion throw and jumps to the Catch.
            BigConfig_1800.ConfigList(10 + PYindex).IndataValue = CType(TrackBar2.Value, UInt16) '灵敏度AD码值
            BigConfig_1800.ConfigList(16 + PYindex).IndataValue = CType(TrackBar3.Value, UInt16) '灵敏度AD码值
            BigConfig_1800.ConfigList(22 + PYindex).IndataValue = CType(TrackBar4.Value, UInt16) '灵敏度AD码值
            BigConfig_1800.ConfigList(28 + PYindex).IndataValue = CType(TrackBar5.Value, UInt16) '灵敏度AD码值
            BigConfig_1800.ConfigList(34 + PYindex).IndataValue = CType(TrackBar6.Value, UInt16) '灵敏度AD码值
            BigConfig_1800.ConfigList(40 + PYindex).IndataValue = CType(TrackBar7.Value, UInt16) '灵敏度AD码值
            BigConfig_1800.ConfigList(46 + PYindex).IndataValue = CType(TrackBar8.Value, UInt16) '灵敏度AD码值
            BigConfig_1800.ConfigList(52 + PYindex).IndataValue = CType(TrackBar9.Value, UInt16) '灵敏度AD码值
            BigConfig_1800.ConfigList(58 + PYindex).IndataValue = CType(TrackBar10.Value, UInt16) '灵敏度AD码值

            ' The list position is stored, not the item text, so the number written depends on the
            ' order of items in each combo box. A box with no selection has SelectedIndex -1, and
            ' the UInt16 conversion of -1 throws, leaving every later entry, the texts and
            ' selectindex unwritten.
            BigConfig_1800.ConfigList(0 + PYindex).IndataValue = CType(cboInput_1.SelectedIndex, UInt16) '输入点类型
            BigConfig_1800.ConfigList(6 + PYindex).IndataValue = CType(cboInput_2.SelectedIndex, UInt16) '输入点类型
            BigConfig_1800.ConfigList(12 + PYindex).IndataValue = CType(cboInput_3.SelectedIndex, UInt16) '输入点类型
            BigConfig_1800.ConfigList(18 + PYindex).IndataValue = CType(cboInput_4.SelectedIndex, UInt16) '输入点类型
            BigConfig_1800.ConfigList(24 + PYindex).IndataValue = CType(cboInput_5.SelectedIndex, UInt16) '输入点类型
            BigConfig_1800.ConfigList(30 + PYindex).IndataValue = CType(cboInput_6.SelectedIndex, UInt16) '输入点类型
            BigConfig_1800.ConfigList(36 + PYindex).IndataValue = CType(cboInput_7.SelectedIndex, UInt16) '输入点类型
            BigConfig_1800.ConfigList(42 + PYindex).IndataValue = CType(cboInput_8.SelectedIndex, UInt16) '输入点类型
            BigConfig_1800.ConfigList(48 + PYindex).IndataValue = CType(cboInput_9.SelectedIndex, UInt16) '输入点类型
            BigConfig_1800.ConfigList(54 + PYindex).IndataValue = CType(cboInput_10.SelectedIndex, UInt16) '输入点类型

            ' Entry +1 of each six-entry block, filled the same way as the input types, so the
            ' same rule on item order and on an empty selection holds.
            BigConfig_1800.ConfigList(1 + PYindex).IndataValue = CType(cboInputAv_1.SelectedIndex, UInt16) '输入点类型附属1（仪表厂家具有修改的权限）
            BigConfig_1800.ConfigList(7 + PYindex).IndataValue = CType(cboInputAv_2.SelectedIndex, UInt16) '输入点类型附属1（仪表厂家具有修改的权限）
            BigConfig_1800.ConfigList(13 + PYindex).IndataValue = CType(cboInputAv_3.SelectedIndex, UInt16) '输入点类型附属1（仪表厂家具有修改的权限）
            BigConfig_1800.ConfigList(19 + PYindex).IndataValue = CType(cboInputAv_4.SelectedIndex, UInt16) '输入点类型附属1（仪表厂家具有修改的权限）
            BigConfig_1800.ConfigList(25 + PYindex).IndataValue = CType(cboInputAv_5.SelectedIndex, UInt16) '输入点类型附属1（仪表厂家具有修改的权限）
            BigConfig_1800.ConfigList(31 + PYindex).IndataValue = CType(cboInputAv_6.SelectedIndex, UInt16) '输入点类型附属1（仪表厂家具有修改的权限）
            BigConfig_1800.ConfigList(37 + PYindex).IndataValue = CType(cboInputAv_7.SelectedIndex, UInt16) '输入点类型附属1（仪表厂家具有修改的权限）
            BigConfig_1800.ConfigList(43 + PYindex).IndataValue = CType(cboInputAv_8.SelectedIndex, UInt16) '输入点类型附属1（仪表厂家具有修改的权限）
            BigConfig_1800.ConfigList(49 + PYindex).IndataValue = CType(cboInputAv_9.SelectedIndex, UInt16) '输入点类型附属1（仪表厂家具有修改的权限）
            BigConfig_1800.ConfigList(55 + PYindex).IndataValue = CType(cboInputAv_10.SelectedIndex, UInt16) '输入点类型附属1（仪表厂家具有修改的权限）

            ' Entry +3 of each block; as above, reordering the items in a cboAction list changes
            ' the value stored for the same visible choice.
            BigConfig_1800.ConfigList(3 + PYindex).IndataValue = CType(cboAction_1.SelectedIndex, UInt16) '相关动作
            BigConfig_1800.ConfigList(9 + PYindex).IndataValue = CType(cboAction_2.SelectedIndex, UInt16) '相关动作
            BigConfig_1800.ConfigList(15 + PYindex).IndataValue = CType(cboAction_3.SelectedIndex, UInt16) '相关动作
            BigConfig_1800.ConfigList(21 + PYindex).IndataValue = CType(cboAction_4.SelectedIndex, UInt16) '相关动作
            BigConfig_1800.ConfigList(27 + PYindex).IndataValue = CType(cboAction_5.SelectedIndex, UInt16) '相关动作
            BigConfig_1800.ConfigList(33 + PYindex).IndataValue = CType(cboAction_6.SelectedIndex, UInt16) '相关动作
            BigConfig_1800.ConfigList(39 + PYindex).IndataValue = CType(cboAction_7.SelectedIndex, UInt16) '相关动作
            BigConfig_1800.ConfigList(45 + PYindex).IndataValue = CType(cboAction_8.SelectedIndex, UInt16) '相关动作
            BigConfig_1800.ConfigList(51 + PYindex).IndataValue = CType(cboAction_9.SelectedIndex, UInt16) '相关动作
            BigConfig_1800.ConfigList(57 + PYindex).IndataValue = CType(cboAction_10.SelectedIndex, UInt16) '相关动作

            ' Entry +2 of each block, again the raw SelectedIndex.
            BigConfig_1800.ConfigList(2 + PYindex).IndataValue = CType(cboInputRanage_1.SelectedIndex, UInt16) '输入类型（仪表厂家只可以修改此参数）
            BigConfig_1800.ConfigList(8 + PYindex).IndataValue = CType(cboInputRanage_2.SelectedIndex, UInt16) '输入类型（仪表厂家只可以修改此参数）
            BigConfig_1800.ConfigList(14 + PYindex).IndataValue = CType(cboInputRanage_3.SelectedIndex, UInt16) '输入类型（仪表厂家只可以修改此参数）
            BigConfig_1800.ConfigList(20 + PYindex).IndataValue = CType(cboInputRanage_4.SelectedIndex, UInt16) '输入类型（仪表厂家只可以修改此参数）
            BigConfig_1800.ConfigList(26 + PYindex).IndataValue = CType(cboInputRanage_5.SelectedIndex, UInt16) '输入类型（仪表厂家只可以修改此参数）
            BigConfig_1800.ConfigList(32 + PYindex).IndataValue = CType(cboInputRanage_6.SelectedIndex, UInt16) '输入类型（仪表厂家只可以修改此参数）
            BigConfig_1800.ConfigList(38 + PYindex).IndataValue = CType(cboInputRanage_7.SelectedIndex, UInt16) '输入类型（仪表厂家只可以修改此参数）
            BigConfig_1800.ConfigList(44 + PYindex).IndataValue = CType(cboInputRanage_8.SelectedIndex, UInt16) '输入类型（仪表厂家只可以修改此参数）
            BigConfig_1800.ConfigList(50 + PYindex).IndataValue = CType(cboInputRanage_9.SelectedIndex, UInt16) '输入类型（仪表厂家只可以修改此参数）
            BigConfig_1800.ConfigList(56 + PYindex).IndataValue = CType(cboInputRanage_10.SelectedIndex, UInt16) '输入类型（仪表厂家只可以修改此参数）

            ' Entry +5 of each block holds whatever setEnableInfo builds from True and the two
            ' checkbox states. The order in which each row passes its two boxes decides which flag
            ' each box feeds, so keep it when a row is edited.
            BigConfig_1800.ConfigList(5 + PYindex).IndataValue = CType(setEnableInfo(True, CheckBox1.Checked, CheckBox2.Checked), UInt16) '相关的使能
            BigConfig_1800.ConfigList(11 + PYindex).IndataValue = CType(setEnableInfo(True, CheckBox4.Checked, CheckBox3.Checked), UInt16) '相关的使能
            BigConfig_1800.ConfigList(17 + PYindex).IndataValue = CType(setEnableInfo(True, CheckBox6.Checked, CheckBox5.Checked), UInt16) '相关的使能
            BigConfig_1800.ConfigList(23 + PYindex).IndataValue = CType(setEnableInfo(True, CheckBox8.Checked, CheckBox7.Checked), UInt16) '相关的使能
            BigConfig_1800.ConfigList(29 + PYindex).IndataValue = CType(setEnableInfo(True, CheckBox10.Checked, CheckBox9.Checked), UInt16) '相关的使能
            BigConfig_1800.ConfigList(35 + PYindex).IndataValue = CType(setEnableInfo(True, CheckBox12.Checked, CheckBox11.Checked), UInt16) '相关的使能
            BigConfig_1800.ConfigList(41 + PYindex).IndataValue = CType(setEnableInfo(True, CheckBox14.Checked, CheckBox13.Checked), UInt16) '相关的使能
            BigConfig_1800.ConfigList(47 + PYindex).IndataValue = CType(setEnableInfo(True, CheckBox16.Checked, CheckBox15.Checked), UInt16) '相关的使能
            BigConfig_1800.ConfigList(53 + PYindex).IndataValue = CType(setEnableInfo(True, CheckBox18.Checked, CheckBox17.Checked), UInt16) '相关的使能
            BigConfig_1800.ConfigList(59 + PYindex).IndataValue = CType(setEnableInfo(True, CheckBox20.Checked, CheckBox19.Checked), UInt16) '相关的使能

            '输入设置的部分修改名称，报警文本
            ' ===============================================
            Dim tempConfig As BigConfig = BigConfig_10000
            ' Each point's text goes into tempConfig at (k + DIN16Num*10)*15 with width 15, so
            ' slots are 15 apart and the second group of ten starts at 150. Example: point 3 with
            ' DIN16Num 1 gives (2 + 10)*15 = 180. GetStr first turns the placeholder into an empty
            ' string.
            string2Config(GetStr(cboStr_1.Text), tempConfig, CType((0 + DIN16Num * 10) * 15, Short), 15) '输入点设置--报警值文本（仪表厂家具有修改的权限）
            string2Config(GetStr(cboStr_2.Text), tempConfig, CType((1 + DIN16Num * 10) * 15, Short), 15) '输入点设置--报警值文本（仪表厂家具有修改的权限）
            string2Config(GetStr(cboStr_3.Text), tempConfig, CType((2 + DIN16Num * 10) * 15, Short), 15) '输入点设置--报警值文本（仪表厂家具有修改的权限）
            string2Config(GetStr(cboStr_4.Text), tempConfig, CType((3 + DIN16Num * 10) * 15, Short), 15)
            string2Config(GetStr(cboStr_5.Text), tempConfig, CType((4 + DIN16Num * 10) * 15, Short), 15)
            string2Config(GetStr(cboStr_6.Text), tempConfig, CType((5 + DIN16Num * 10) * 15, Short), 15)
            string2Config(GetStr(cboStr_7.Text), tempConfig, CType((6 + DIN16Num * 10) * 15, Short), 15)
            string2Config(GetStr(cboStr_8.Text), tempConfig, CType((7 + DIN16Num * 10) * 15, Short), 15)
            string2Config(GetStr(cboStr_9.Text), tempConfig, CType((8 + DIN16Num * 10) * 15, Short), 15)
            string2Config(GetStr(cboStr_10.Text), tempConfig, CType((9 + DIN16Num * 10) * 15, Short), 15)

            ' The ComboBox1 to ComboBox10 texts go into BigConfig_20000 with the same offset
            ' arithmetic, so both text tables share one slot layout.
            tempConfig = BigConfig_20000
            string2Config(GetStr(ComboBox1.Text), tempConfig, CType((0 + DIN16Num * 10) * 15, Short), 15) '输入点设置--报警值文本（仪表厂家具有修改的权限）
            string2Config(GetStr(ComboBox2.Text), tempConfig, CType((1 + DIN16Num * 10) * 15, Short), 15) '输入点设置--报警值文本（仪表厂家具有修改的权限）
            string2Config(GetStr(ComboBox3.Text), tempConfig, CType((2 + DIN16Num * 10) * 15, Short), 15) '输入点设置--报警值文本（仪表厂家具有修改的权限）
            string2Config(GetStr(ComboBox4.Text), tempConfig, CType((3 + DIN16Num * 10) * 15, Short), 15)
            string2Config(GetStr(ComboBox5.Text), tempConfig, CType((4 + DIN16Num * 10) * 15, Short), 15)
            string2Config(GetStr(ComboBox6.Text), tempConfig, CType((5 + DIN16Num * 10) * 15, Short), 15)
            string2Config(GetStr(ComboBox7.Text), tempConfig, CType((6 + DIN16Num * 10) * 15, Short), 15)
            string2Config(GetStr(ComboBox8.Text), tempConfig, CType((7 + DIN16Num * 10) * 15, Short), 15)
            string2Config(GetStr(ComboBox9.Text), tempConfig, CType((8 + DIN16Num * 10) * 15, Short), 15)
            string2Config(GetStr(ComboBox10.Text), tempConfig, CType((9 + DIN16Num * 10) * 15, Short), 15)


            ' Gathers the ten type combo boxes into an array so the loop can reach them by point
            ' number.
            Dim cboInput(9) As ComboBox
            cboInput(0) = cboInput_1
            cboInput(1) = cboInput_2
            cboInput(2) = cboInput_3
            cboInput(3) = cboInput_4
            cboInput(4) = cboInput_5
            cboInput(5) = cboInput_6
            cboInput(6) = cboInput_7
            cboInput(7) = cboInput_8
            cboInput(8) = cboInput_9
            cboInput(9) = cboInput_10

            ' Writes the current group's selected types into selectindex. DIN16Num 0 fills slots 0
            ' to 9, and any other value fills 10 to 19, so the buffer holds at most two groups.
            For i As Integer = 0 To 9
                If DIN16Num = 0 Then
                    ' Reached only after every cboInput index has already passed the UInt16
                    ' conversion above, so each SelectedIndex here is non-negative and CUInt
                    ' cannot fail on it.
                    selectindex(i) = CUInt(cboInput(i).SelectedIndex) '设置本地的支持的选择缓冲区
                Else
                    selectindex(i + 10) = CUInt(cboInput(i).SelectedIndex) 'index
                End If
            Next
        Catch ex As Exception
            ' Any exception from the steps above ends here. It is shown with the form's title and
            ' not rethrown, so callers cannot tell that the write was partial.
            MsgBox(Me.Text + " - WriteValue() Error!", MsgBoxStyle.Information, "提示")  '写控件值出错时，弹出“提示”对话框
        End Try
    End Sub
    ''' <summary>
    ''' Returns the text unchanged unless it equals item 47 of any of the three language text tables
    ''' in ParaSet_HPM6_PPU. In that case it returns an empty string, so that placeholder is never
    ''' stored as a point text, whichever language the form shows.
    ''' </summary>
    Private Function GetStr(ByVal tempStr As String) As String
        ' Or evaluates all three comparisons without short-circuiting. Under the default Option
        ' Compare Binary the match is exact and case-sensitive, so any other spelling of the
        ' placeholder is stored as typed.
        If tempStr = ParaSet_HPM6_PPU.info_Text_C(47) Or tempStr = ParaSet_HPM6_PPU.info_Text_TW(47) Or tempStr = ParaSet_HPM6_PPU.info_Text_E(47) Then
            Return ""
        Else
            Return tempStr
        End If
    End Function
End Class
