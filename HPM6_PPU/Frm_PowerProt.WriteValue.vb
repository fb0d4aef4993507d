' WriteValue copies this form's protection settings from its controls into the shared
' Define_HPM6_PPU.BigConfig_1350.ConfigList, and it only changes those in-memory items. The
' settings form twelve groups of five consecutive items: a word built from three checkboxes, three
' edit-control values, and a word packing two combo-box indexes. The groups start at items 35, 40,
' 45, 50, 85, 90, 65, 70, 125, 130, 135 and 140. When Common.UserQX is 9, writeLevel calls for
' those same twelve starting items run first, before any item assignment.
Imports UserControl
Partial Public Class Frm_PowerProt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 写入配置值
    ''' </summary>
    Private Sub WriteValue()
        ' Any exception, such as a CUShort overflow, goes to the Catch, which shows a message naming
        ' the page. Items assigned before the failure keep their new values and later ones keep their
        ' old ones.
        Try

            ' The level writes happen only when UserQX is exactly 9. For any other value, the
            ' twelve CheckBox19–30 and CheckBox37–40/53–60 choices are ignored. Their targets in
            ' BigConfig_5000 and BigConfig_5500 are then left as they were, while the item
            ' assignments below still run.
            If (NorleNix.Common.UserQX = 9) Then
                ' Each group's starting item gets two calls, one targeting BigConfig_5000 and one
                ' BigConfig_5500, both at item 24 with trailing argument 5. Only the first item
                ' index and the checkbox differ between calls. Here the 5000 call takes the
                ' higher-numbered box of each pair (20 before 19).
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 35, Define_HPM6_PPU.BigConfig_5000, 24, CheckBox20.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 35, Define_HPM6_PPU.BigConfig_5500, 24, CheckBox19.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 40, Define_HPM6_PPU.BigConfig_5000, 24, CheckBox22.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 40, Define_HPM6_PPU.BigConfig_5500, 24, CheckBox21.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 45, Define_HPM6_PPU.BigConfig_5000, 24, CheckBox24.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 45, Define_HPM6_PPU.BigConfig_5500, 24, CheckBox23.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 50, Define_HPM6_PPU.BigConfig_5000, 24, CheckBox26.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 50, Define_HPM6_PPU.BigConfig_5500, 24, CheckBox25.Checked, 5)

                ' Items 85 and 90 keep the same pattern as 35–50: the 5000 target is paired with
                ' the even box (28, 30) and the 5500 target with the odd one (27, 29).
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 85, Define_HPM6_PPU.BigConfig_5000, 24, CheckBox28.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 85, Define_HPM6_PPU.BigConfig_5500, 24, CheckBox27.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 90, Define_HPM6_PPU.BigConfig_5000, 24, CheckBox30.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 90, Define_HPM6_PPU.BigConfig_5500, 24, CheckBox29.Checked, 5)

                ' The pairing flips from here on. For 65 and 70, and for 125–140 below, the 5000
                ' target takes the lower-numbered box (37, 39) and the 5500 target the next one.
                ' Editing by copy-and-paste from the lines above would swap them.
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 65, Define_HPM6_PPU.BigConfig_5000, 24, CheckBox37.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 65, Define_HPM6_PPU.BigConfig_5500, 24, CheckBox38.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 70, Define_HPM6_PPU.BigConfig_5000, 24, CheckBox39.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 70, Define_HPM6_PPU.BigConfig_5500, 24, CheckBox40.Checked, 5)

                ' The four groups 125–140 use consecutive boxes 53 through 60 in pairs, with the
                ' lower-numbered box always going to BigConfig_5000.
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 125, Define_HPM6_PPU.BigConfig_5000, 24, CheckBox53.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 125, Define_HPM6_PPU.BigConfig_5500, 24, CheckBox54.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 130, Define_HPM6_PPU.BigConfig_5000, 24, CheckBox55.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 130, Define_HPM6_PPU.BigConfig_5500, 24, CheckBox56.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 135, Define_HPM6_PPU.BigConfig_5000, 24, CheckBox57.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 135, Define_HPM6_PPU.BigConfig_5500, 24, CheckBox58.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 140, Define_HPM6_PPU.BigConfig_5000, 24, CheckBox59.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1350, 140, Define_HPM6_PPU.BigConfig_5500, 24, CheckBox60.Checked, 5)
            End If

            ' Each group's first item holds the word setEnableInfo builds from three checkboxes.
            ' The assignment overwrites whatever ConfigList item 35 held before, after the level
            ' calls above.
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(35).IndataValue = CUShort(Common_HPM6_PPU.setEnableInfo(CheckBox1.Checked, CheckBox2.Checked, CheckBox3.Checked))

            ' The three edit values map to the three items after the enable word. In this first
            ' group EditConfig_1, _2 and _3 land in 36, 37 and 38 in order. CUShort throws on a
            ' value below 0 or above 65535, which ends the whole method at the Catch.
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(36).IndataValue = CUShort(EditConfig_1.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(37).IndataValue = CUShort(EditConfig_2.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(38).IndataValue = CUShort(EditConfig_3.CValue)

            ' The high byte comes from ComboBox2 and the low byte from ComboBox1. For indexes 3
            ' and 1, (3 << 8) + 1 = 769 = 0x0301. An index of -1 (no selection) in the high byte
            ' makes the sum negative, so CUShort throws. A -1 in the low byte with high index 2
            ' gives 512 - 1 = 511 = 0x01FF, which passes the conversion.
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(39).IndataValue = CUShort((ComboBox2.SelectedIndex << 8) + ComboBox1.SelectedIndex)

            ' From this group on, the checkbox arguments are not in numeric order: CheckBox4,
            ' CheckBox6, CheckBox5. Each argument position of setEnableInfo must keep its control
            ' as written.
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(40).IndataValue = CUShort(Common_HPM6_PPU.setEnableInfo(CheckBox4.Checked, CheckBox6.Checked, CheckBox5.Checked))

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(41).IndataValue = CUShort(EditConfig_6.CValue)
            ' The edit-to-item order is rotated from the first group. The highest-numbered
            ' control, EditConfig_6, goes to item 41, and EditConfig_4 and _5 fill 42 and 43.
            ' Every later group follows this rotation: the last of its three edit controls comes
            ' first.
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(42).IndataValue = CUShort(EditConfig_4.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(43).IndataValue = CUShort(EditConfig_5.CValue)

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(44).IndataValue = CUShort((ComboBox3.SelectedIndex << 8) + ComboBox4.SelectedIndex)

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(45).IndataValue = CUShort(Common_HPM6_PPU.setEnableInfo(CheckBox7.Checked, CheckBox9.Checked, CheckBox8.Checked))

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(46).IndataValue = CUShort(EditConfig_9.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(47).IndataValue = CUShort(EditConfig_7.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(48).IndataValue = CUShort(EditConfig_8.CValue)

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(49).IndataValue = CUShort((ComboBox5.SelectedIndex << 8) + ComboBox6.SelectedIndex)

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(50).IndataValue = CUShort(Common_HPM6_PPU.setEnableInfo(CheckBox10.Checked, CheckBox12.Checked, CheckBox11.Checked))

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(51).IndataValue = CUShort(EditConfig_12.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(52).IndataValue = CUShort(EditConfig_10.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(53).IndataValue = CUShort(EditConfig_11.CValue)

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(54).IndataValue = CUShort((ComboBox7.SelectedIndex << 8) + ComboBox8.SelectedIndex)

            ' The remaining groups repeat the same five-item layout at new bases in the order 85,
            ' 90, 65, 70, 125, 130, 135, 140. Items 55–64, 75–84, 95–124 and everything past 144
            ' are not written by this page.
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(85).IndataValue = CUShort(Common_HPM6_PPU.setEnableInfo(CheckBox13.Checked, CheckBox15.Checked, CheckBox14.Checked))

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(86).IndataValue = CUShort(EditConfig_15.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(87).IndataValue = CUShort(EditConfig_13.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(88).IndataValue = CUShort(EditConfig_14.CValue)

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(89).IndataValue = CUShort((ComboBox9.SelectedIndex << 8) + ComboBox10.SelectedIndex)

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(90).IndataValue = CUShort(Common_HPM6_PPU.setEnableInfo(CheckBox16.Checked, CheckBox18.Checked, CheckBox17.Checked))

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(91).IndataValue = CUShort(EditConfig_18.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(92).IndataValue = CUShort(EditConfig_16.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(93).IndataValue = CUShort(EditConfig_17.CValue)

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(94).IndataValue = CUShort((ComboBox11.SelectedIndex << 8) + ComboBox12.SelectedIndex)

            ' The group at 65 takes CheckBox31/33/32 and EditConfig_21/19/20. These controls are
            ' numbered after the 85 and 90 groups even though its items come earlier in the list.
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(65).IndataValue = CUShort(Common_HPM6_PPU.setEnableInfo(CheckBox31.Checked, CheckBox33.Checked, CheckBox32.Checked))

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(66).IndataValue = CUShort(EditConfig_21.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(67).IndataValue = CUShort(EditConfig_19.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(68).IndataValue = CUShort(EditConfig_20.CValue)

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(69).IndataValue = CUShort((ComboBox13.SelectedIndex << 8) + ComboBox14.SelectedIndex)

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(70).IndataValue = CUShort(Common_HPM6_PPU.setEnableInfo(CheckBox34.Checked, CheckBox36.Checked, CheckBox35.Checked))

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(71).IndataValue = CUShort(EditConfig_24.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(72).IndataValue = CUShort(EditConfig_22.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(73).IndataValue = CUShort(EditConfig_23.CValue)

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(74).IndataValue = CUShort((ComboBox15.SelectedIndex << 8) + ComboBox16.SelectedIndex)

            ' The last four groups (125–140) use CheckBox41–52 in the same first/third/second
            ' argument order. Their edit controls are EditConfig_25–36, rotated as in the earlier
            ' groups.
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(125).IndataValue = CUShort(Common_HPM6_PPU.setEnableInfo(CheckBox41.Checked, CheckBox43.Checked, CheckBox42.Checked))

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(126).IndataValue = CUShort(EditConfig_27.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(127).IndataValue = CUShort(EditConfig_25.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(128).IndataValue = CUShort(EditConfig_26.CValue)

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(129).IndataValue = CUShort((ComboBox17.SelectedIndex << 8) + ComboBox18.SelectedIndex)

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(130).IndataValue = CUShort(Common_HPM6_PPU.setEnableInfo(CheckBox44.Checked, CheckBox46.Checked, CheckBox45.Checked))

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(131).IndataValue = CUShort(EditConfig_30.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(132).IndataValue = CUShort(EditConfig_28.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(133).IndataValue = CUShort(EditConfig_29.CValue)

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(134).IndataValue = CUShort((ComboBox19.SelectedIndex << 8) + ComboBox20.SelectedIndex)

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(135).IndataValue = CUShort(Common_HPM6_PPU.setEnableInfo(CheckBox47.Checked, CheckBox49.Checked, CheckBox48.Checked))

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(136).IndataValue = CUShort(EditConfig_33.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(137).IndataValue = CUShort(EditConfig_31.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(138).IndataValue = CUShort(EditConfig_32.CValue)

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(139).IndataValue = CUShort((ComboBox21.SelectedIndex << 8) + ComboBox22.SelectedIndex)

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(140).IndataValue = CUShort(Common_HPM6_PPU.setEnableInfo(CheckBox50.Checked, CheckBox52.Checked, CheckBox51.Checked))

            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(141).IndataValue = CUShort(EditConfig_36.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(142).IndataValue = CUShort(EditConfig_34.CValue)
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(143).IndataValue = CUShort(EditConfig_35.CValue)

            ' This is the last assignment. Nothing after it commits or sends the list, so any
            ' later use of the updated values depends on the caller.
            Define_HPM6_PPU.BigConfig_1350.ConfigList.Item(144).IndataValue = CUShort((ComboBox23.SelectedIndex << 8) + ComboBox24.SelectedIndex)

        Catch ex As Exception
            ' Only the form's caption and the method name are shown. The exception object is not
            ' used, so the cause of the failure and the item that failed are not reported.
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub


End Class
