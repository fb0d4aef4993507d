' Fills the form's controls from configuration entries held in BigConfig_1350, checked against
' BigConfig_5000 and BigConfig_5500. ReadValue uses twelve five-entry groups whose base indices
' are 35, 40, 45, 50, 65, 70, 85, 90, 125, 130, 135 and 140. The first region sets two checkboxes
' per base index through readLevel. The second region unpacks each group: the base word goes to
' three checkboxes through getEnableInfo, the next three words go to EditConfig_ controls, and the
' fifth word is split into two combo box indices. An exception stops the fill part-way, clears
' ReadValueFlag and shows a message box.
Partial Public Class Frm_PowerProt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets event handlers in this partial class bind to these controls with Handles
    ''' clauses. Renaming or removing a field breaks any handler that names it.
    ''' </summary>
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_1 As UserControl.EditConfig_
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_22 As UserControl.EditConfig_
    Friend WithEvents EditConfig_23 As UserControl.EditConfig_
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_24 As UserControl.EditConfig_
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_19 As UserControl.EditConfig_
    Friend WithEvents EditConfig_20 As UserControl.EditConfig_
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_21 As UserControl.EditConfig_
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_28 As UserControl.EditConfig_
    Friend WithEvents EditConfig_29 As UserControl.EditConfig_
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_30 As UserControl.EditConfig_
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_25 As UserControl.EditConfig_
    Friend WithEvents EditConfig_26 As UserControl.EditConfig_
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_27 As UserControl.EditConfig_
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox

#Region "读取参数"
    ''' <summary>
    ''' Only reads the three config objects and writes to controls; it loads nothing itself. The
    ''' config lists must already hold entries up to index 144, the highest one read below, before
    ''' this runs.
    ''' </summary>
    Private Sub ReadValue()
        ' The first exception ends the load at that step and its message is shown. Controls after it
        ' keep whatever they showed before, so a bad entry early in the list hides every value
        ' below it.
        Try

#Region "读取面板1"
            ' Each base index gives a pair of checkboxes. The first is read with BigConfig_5000
            ' and the second with BigConfig_5500, and the last argument is 24 in every call. For
            ' example, entry 35 sets CheckBox20 from BigConfig_5000 and CheckBox19 from
            ' BigConfig_5500. Within each pair the higher-numbered checkbox takes BigConfig_5000
            ' up to entry 90, but from entry 65 on the lower-numbered one does.
            CheckBox20.Checked = readLevel(BigConfig_1350, 35, BigConfig_5000, 24)
            CheckBox19.Checked = readLevel(BigConfig_1350, 35, BigConfig_5500, 24)
            CheckBox22.Checked = readLevel(BigConfig_1350, 40, BigConfig_5000, 24)
            CheckBox21.Checked = readLevel(BigConfig_1350, 40, BigConfig_5500, 24)
            CheckBox24.Checked = readLevel(BigConfig_1350, 45, BigConfig_5000, 24)
            CheckBox23.Checked = readLevel(BigConfig_1350, 45, BigConfig_5500, 24)
            CheckBox26.Checked = readLevel(BigConfig_1350, 50, BigConfig_5000, 24)
            CheckBox25.Checked = readLevel(BigConfig_1350, 50, BigConfig_5500, 24)
            CheckBox28.Checked = readLevel(BigConfig_1350, 85, BigConfig_5000, 24)
            CheckBox27.Checked = readLevel(BigConfig_1350, 85, BigConfig_5500, 24)
            CheckBox30.Checked = readLevel(BigConfig_1350, 90, BigConfig_5000, 24)
            CheckBox29.Checked = readLevel(BigConfig_1350, 90, BigConfig_5500, 24)
            ' Entries 65 and 70 are read after 90 here, and the same happens in the second region.
            ' The order matters only for which controls are already filled when a later call
            ' throws.
            CheckBox37.Checked = readLevel(BigConfig_1350, 65, BigConfig_5000, 24)
            CheckBox38.Checked = readLevel(BigConfig_1350, 65, BigConfig_5500, 24)
            CheckBox39.Checked = readLevel(BigConfig_1350, 70, BigConfig_5000, 24)
            CheckBox40.Checked = readLevel(BigConfig_1350, 70, BigConfig_5500, 24)
            ' The four upper groups, entries 125 to 140, go to CheckBox53 to CheckBox60 in
            ' ascending pairs. Their BigConfig_5000 and BigConfig_5500 results alternate by
            ' control number.
            CheckBox53.Checked = readLevel(BigConfig_1350, 125, BigConfig_5000, 24)
            CheckBox54.Checked = readLevel(BigConfig_1350, 125, BigConfig_5500, 24)
            CheckBox55.Checked = readLevel(BigConfig_1350, 130, BigConfig_5000, 24)
            CheckBox56.Checked = readLevel(BigConfig_1350, 130, BigConfig_5500, 24)
            CheckBox57.Checked = readLevel(BigConfig_1350, 135, BigConfig_5000, 24)
            CheckBox58.Checked = readLevel(BigConfig_1350, 135, BigConfig_5500, 24)
            CheckBox59.Checked = readLevel(BigConfig_1350, 140, BigConfig_5000, 24)
            CheckBox60.Checked = readLevel(BigConfig_1350, 140, BigConfig_5500, 24)
#End Region

#Region "读取面板2"
            ' Each group is five consecutive entries starting at the base index. The base word
            ' feeds three checkboxes, with getEnableInfo called on the same word and the second
            ' argument stepping 0, 1, 2. Entries base+1 to base+3 are copied into EditConfig_
            ' controls, and entry base+4 holds both combo selections. Here the base is 35, so this
            ' group reads entries 35 to 39.
            CheckBox1.Checked = getEnableInfo(BigConfig_1350.ConfigList(35).IndataValue, 0)
            CheckBox2.Checked = getEnableInfo(BigConfig_1350.ConfigList(35).IndataValue, 1)
            CheckBox3.Checked = getEnableInfo(BigConfig_1350.ConfigList(35).IndataValue, 2)
            ' The values are passed to CValue unchanged, with no scaling or range check in this
            ' method. Whatever limits the EditConfig_ control applies happen inside that control.
            EditConfig_1.CValue = BigConfig_1350.ConfigList(36).IndataValue
            EditConfig_2.CValue = BigConfig_1350.ConfigList(37).IndataValue
            EditConfig_3.CValue = BigConfig_1350.ConfigList(38).IndataValue
            ' The low byte selects this combo's item, e.g. 515 (0x0203) gives index 3.
            ' SelectedIndex must be -1 or inside the item list, or the assignment throws and the
            ' Catch ends the load.
            ComboBox1.SelectedIndex = BigConfig_1350.ConfigList(39).IndataValue Mod 256
            ' The high byte selects the other combo, e.g. 515 (0x0203) gives index 2. IndataValue
            ' is a UInt16, so the shift is logical and keeps the result in 0 to 255.
            ComboBox2.SelectedIndex = BigConfig_1350.ConfigList(39).IndataValue >> 8

            ' From this group on, the control numbers do not follow the entry order. CheckBox6
            ' takes position 1 and CheckBox5 takes position 2. EditConfig_6 takes base+1, ahead of
            ' EditConfig_4 and EditConfig_5. The same crossed pattern repeats in every later
            ' group, so check the entry index rather than the control number when remapping.
            CheckBox4.Checked = getEnableInfo(BigConfig_1350.ConfigList(40).IndataValue, 0)
            CheckBox6.Checked = getEnableInfo(BigConfig_1350.ConfigList(40).IndataValue, 1)
            CheckBox5.Checked = getEnableInfo(BigConfig_1350.ConfigList(40).IndataValue, 2)
            EditConfig_6.CValue = BigConfig_1350.ConfigList(41).IndataValue
            EditConfig_4.CValue = BigConfig_1350.ConfigList(42).IndataValue
            EditConfig_5.CValue = BigConfig_1350.ConfigList(43).IndataValue
            ' From this group on, the even-numbered combo takes the low byte and the odd-numbered
            ' one the high byte, the reverse of ComboBox1 and ComboBox2 above. For example, entry
            ' 44 = 0x0105 selects item 5 in ComboBox4 and item 1 in ComboBox3.
            ComboBox4.SelectedIndex = BigConfig_1350.ConfigList(44).IndataValue Mod 256
            ComboBox3.SelectedIndex = BigConfig_1350.ConfigList(44).IndataValue >> 8

            ' Base 45: entries 45 to 49 go to CheckBox7 to CheckBox9, EditConfig_7 to
            ' EditConfig_9, and ComboBox5 and ComboBox6.
            CheckBox7.Checked = getEnableInfo(BigConfig_1350.ConfigList(45).IndataValue, 0)
            CheckBox9.Checked = getEnableInfo(BigConfig_1350.ConfigList(45).IndataValue, 1)
            CheckBox8.Checked = getEnableInfo(BigConfig_1350.ConfigList(45).IndataValue, 2)
            EditConfig_9.CValue = BigConfig_1350.ConfigList(46).IndataValue
            EditConfig_7.CValue = BigConfig_1350.ConfigList(47).IndataValue
            EditConfig_8.CValue = BigConfig_1350.ConfigList(48).IndataValue
            ComboBox6.SelectedIndex = BigConfig_1350.ConfigList(49).IndataValue Mod 256
            ComboBox5.SelectedIndex = BigConfig_1350.ConfigList(49).IndataValue >> 8

            ' Base 50 is the last group before the gap. Entries 55 to 64 and 75 to 84 are never
            ' read by this method.
            CheckBox10.Checked = getEnableInfo(BigConfig_1350.ConfigList(50).IndataValue, 0)
            CheckBox12.Checked = getEnableInfo(BigConfig_1350.ConfigList(50).IndataValue, 1)
            CheckBox11.Checked = getEnableInfo(BigConfig_1350.ConfigList(50).IndataValue, 2)
            EditConfig_12.CValue = BigConfig_1350.ConfigList(51).IndataValue
            EditConfig_10.CValue = BigConfig_1350.ConfigList(52).IndataValue
            EditConfig_11.CValue = BigConfig_1350.ConfigList(53).IndataValue
            ComboBox8.SelectedIndex = BigConfig_1350.ConfigList(54).IndataValue Mod 256
            ComboBox7.SelectedIndex = BigConfig_1350.ConfigList(54).IndataValue >> 8

            ' Base 85 uses the next control numbers, 13 to 15, even though its entry index is
            ' higher than the 65 and 70 groups, which are filled later with higher control
            ' numbers.
            CheckBox13.Checked = getEnableInfo(BigConfig_1350.ConfigList(85).IndataValue, 0)
            CheckBox15.Checked = getEnableInfo(BigConfig_1350.ConfigList(85).IndataValue, 1)
            CheckBox14.Checked = getEnableInfo(BigConfig_1350.ConfigList(85).IndataValue, 2)
            EditConfig_15.CValue = BigConfig_1350.ConfigList(86).IndataValue
            EditConfig_13.CValue = BigConfig_1350.ConfigList(87).IndataValue
            EditConfig_14.CValue = BigConfig_1350.ConfigList(88).IndataValue
            ComboBox10.SelectedIndex = BigConfig_1350.ConfigList(89).IndataValue Mod 256
            ComboBox9.SelectedIndex = BigConfig_1350.ConfigList(89).IndataValue >> 8

            CheckBox16.Checked = getEnableInfo(BigConfig_1350.ConfigList(90).IndataValue, 0)
            CheckBox18.Checked = getEnableInfo(BigConfig_1350.ConfigList(90).IndataValue, 1)
            CheckBox17.Checked = getEnableInfo(BigConfig_1350.ConfigList(90).IndataValue, 2)
            EditConfig_18.CValue = BigConfig_1350.ConfigList(91).IndataValue
            EditConfig_16.CValue = BigConfig_1350.ConfigList(92).IndataValue
            EditConfig_17.CValue = BigConfig_1350.ConfigList(93).IndataValue
            ComboBox12.SelectedIndex = BigConfig_1350.ConfigList(94).IndataValue Mod 256
            ComboBox11.SelectedIndex = BigConfig_1350.ConfigList(94).IndataValue >> 8

            ' Base 65 fills CheckBox31 to CheckBox33, EditConfig_19 to EditConfig_21, and
            ' ComboBox13 and ComboBox14. These control numbers follow on from the 90 group, not
            ' from the 50 group.
            CheckBox31.Checked = getEnableInfo(BigConfig_1350.ConfigList(65).IndataValue, 0)
            CheckBox33.Checked = getEnableInfo(BigConfig_1350.ConfigList(65).IndataValue, 1)
            CheckBox32.Checked = getEnableInfo(BigConfig_1350.ConfigList(65).IndataValue, 2)
            EditConfig_21.CValue = BigConfig_1350.ConfigList(66).IndataValue
            EditConfig_19.CValue = BigConfig_1350.ConfigList(67).IndataValue
            EditConfig_20.CValue = BigConfig_1350.ConfigList(68).IndataValue
            ComboBox14.SelectedIndex = BigConfig_1350.ConfigList(69).IndataValue Mod 256
            ComboBox13.SelectedIndex = BigConfig_1350.ConfigList(69).IndataValue >> 8

            CheckBox34.Checked = getEnableInfo(BigConfig_1350.ConfigList(70).IndataValue, 0)
            CheckBox36.Checked = getEnableInfo(BigConfig_1350.ConfigList(70).IndataValue, 1)
            CheckBox35.Checked = getEnableInfo(BigConfig_1350.ConfigList(70).IndataValue, 2)
            EditConfig_24.CValue = BigConfig_1350.ConfigList(71).IndataValue
            EditConfig_22.CValue = BigConfig_1350.ConfigList(72).IndataValue
            EditConfig_23.CValue = BigConfig_1350.ConfigList(73).IndataValue
            ComboBox16.SelectedIndex = BigConfig_1350.ConfigList(74).IndataValue Mod 256
            ComboBox15.SelectedIndex = BigConfig_1350.ConfigList(74).IndataValue >> 8

            ' Bases 125 to 140 repeat the same five-entry layout. They use CheckBox41 to
            ' CheckBox52, EditConfig_25 to EditConfig_36, and ComboBox17 to ComboBox24.
            CheckBox41.Checked = getEnableInfo(BigConfig_1350.ConfigList(125).IndataValue, 0)
            CheckBox43.Checked = getEnableInfo(BigConfig_1350.ConfigList(125).IndataValue, 1)
            CheckBox42.Checked = getEnableInfo(BigConfig_1350.ConfigList(125).IndataValue, 2)
            EditConfig_27.CValue = BigConfig_1350.ConfigList(126).IndataValue
            EditConfig_25.CValue = BigConfig_1350.ConfigList(127).IndataValue
            EditConfig_26.CValue = BigConfig_1350.ConfigList(128).IndataValue
            ComboBox18.SelectedIndex = BigConfig_1350.ConfigList(129).IndataValue Mod 256
            ComboBox17.SelectedIndex = BigConfig_1350.ConfigList(129).IndataValue >> 8

            CheckBox44.Checked = getEnableInfo(BigConfig_1350.ConfigList(130).IndataValue, 0)
            CheckBox46.Checked = getEnableInfo(BigConfig_1350.ConfigList(130).IndataValue, 1)
            CheckBox45.Checked = getEnableInfo(BigConfig_1350.ConfigList(130).IndataValue, 2)
            EditConfig_30.CValue = BigConfig_1350.ConfigList(131).IndataValue
            EditConfig_28.CValue = BigConfig_1350.ConfigList(132).IndataValue
            EditConfig_29.CValue = BigConfig_1350.ConfigList(133).IndataValue
            ComboBox20.SelectedIndex = BigConfig_1350.ConfigList(134).IndataValue Mod 256
            ComboBox19.SelectedIndex = BigConfig_1350.ConfigList(134).IndataValue >> 8

            CheckBox47.Checked = getEnableInfo(BigConfig_1350.ConfigList(135).IndataValue, 0)
            CheckBox49.Checked = getEnableInfo(BigConfig_1350.ConfigList(135).IndataValue, 1)
            CheckBox48.Checked = getEnableInfo(BigConfig_1350.ConfigList(135).IndataValue, 2)
            EditConfig_33.CValue = BigConfig_1350.ConfigList(136).IndataValue
            EditConfig_31.CValue = BigConfig_1350.ConfigList(137).IndataValue
            EditConfig_32.CValue = BigConfig_1350.ConfigList(138).IndataValue
            ComboBox22.SelectedIndex = BigConfig_1350.ConfigList(139).IndataValue Mod 256
            ComboBox21.SelectedIndex = BigConfig_1350.ConfigList(139).IndataValue >> 8

            CheckBox50.Checked = getEnableInfo(BigConfig_1350.ConfigList(140).IndataValue, 0)
            CheckBox52.Checked = getEnableInfo(BigConfig_1350.ConfigList(140).IndataValue, 1)
            CheckBox51.Checked = getEnableInfo(BigConfig_1350.ConfigList(140).IndataValue, 2)
            EditConfig_36.CValue = BigConfig_1350.ConfigList(141).IndataValue
            EditConfig_34.CValue = BigConfig_1350.ConfigList(142).IndataValue
            EditConfig_35.CValue = BigConfig_1350.ConfigList(143).IndataValue
            ' Entry 144 is the highest index this method reads. A config list shorter than 145
            ' entries would stop the load here, or earlier, through the Catch.
            ComboBox24.SelectedIndex = BigConfig_1350.ConfigList(144).IndataValue Mod 256
            ComboBox23.SelectedIndex = BigConfig_1350.ConfigList(144).IndataValue >> 8
#End Region

        Catch ex As Exception
            ' The reload ends here: under Mono, closing the box enables the page again,
            ' which would read and fail again without end.
            ReadValueFlag = False
            ' The text is built from the form caption and a fixed suffix, so it names the form but
            ' not the entry or control that failed. MsgBox is modal, so this line returns only
            ' after the user closes the box.
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")

        End Try
    End Sub
#End Region

End Class
