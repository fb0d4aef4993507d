' Copies the network page's controls into word-sized items of BigConfig_2200 and BigConfig_9500,
' and sets that page's captions for the current language. WriteValue first passes the technician
' and operator check boxes to writeLevel, but only when NorleNix.Common.UserQX is 9. It then
' overwrites set ConfigList items with packed values: check boxes become 0 or 1, and IP octets and
' hexadecimal text are paired two per item, with one part of each pair shifted left by 8. All of
' this runs in one Try, so items are written in source order until a conversion fails. Linguister
' picks one of three branches, and each branch captions the same controls.
Imports NorleNix

Partial Public Class Frm_Net
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Results land in ConfigList(n).IndataValue of BigConfig_2200 and BigConfig_9500. Items not
    ''' named in an assignment below are not set by this method's assignments.
    ''' </summary>
    Private Sub WriteValue()
        ' Any failed conversion ends the method at that line. Values already assigned stay, later
        ' ones keep their old contents, and a message names the page.
        Try
            ' The level calls come in pairs. Each pair shares the first config and item;
            ' BigConfig_5000 goes with the box Linguister captions Technician, and BigConfig_5500
            ' with the Operator box. Every first item named here is also assigned later in this
            ' method, so these calls run before that item's new value is stored.
            If NorleNix.Common.UserQX = 9 Then
                'bitValue
                writeLevel(BigConfig_2200, 60, BigConfig_5000, 82, CheckBox24.Checked, 42)
                writeLevel(BigConfig_2200, 60, BigConfig_5500, 82, CheckBox23.Checked, 42)
                ' Item 108 of BigConfig_2200 is the word built from CheckBox1 to CheckBox3 further
                ' down.
                writeLevel(BigConfig_2200, 108, BigConfig_5000, 82, CheckBox4.Checked, 1)
                writeLevel(BigConfig_2200, 108, BigConfig_5500, 82, CheckBox5.Checked, 1)
                ' BigConfig_9500 items 67 to 70 each get a pair here. They match the four lock
                ' check boxes CheckBox6, 7, 12 and 13, which are assigned below.
                writeLevel(BigConfig_9500, 67, BigConfig_5000, 244, CheckBox8.Checked, 1)
                writeLevel(BigConfig_9500, 67, BigConfig_5500, 244, CheckBox9.Checked, 1)
                writeLevel(BigConfig_9500, 68, BigConfig_5000, 244, CheckBox10.Checked, 1)
                writeLevel(BigConfig_9500, 68, BigConfig_5500, 244, CheckBox11.Checked, 1)
                writeLevel(BigConfig_9500, 69, BigConfig_5000, 244, CheckBox14.Checked, 1)
                writeLevel(BigConfig_9500, 69, BigConfig_5500, 244, CheckBox15.Checked, 1)
                writeLevel(BigConfig_9500, 70, BigConfig_5000, 244, CheckBox16.Checked, 1)
                writeLevel(BigConfig_9500, 70, BigConfig_5500, 244, CheckBox17.Checked, 1)

                ' Item 75 is the combo-box selection. BigConfig_2200 item 77 and BigConfig_9500
                ' item 44 are the first words of the two hexadecimal blocks below.
                writeLevel(BigConfig_2200, 75, BigConfig_5000, 244, CheckBox19.Checked, 1)
                writeLevel(BigConfig_2200, 75, BigConfig_5500, 244, CheckBox18.Checked, 1)
                writeLevel(BigConfig_2200, 77, BigConfig_5000, 244, CheckBox21.Checked, 1)
                writeLevel(BigConfig_2200, 77, BigConfig_5500, 244, CheckBox20.Checked, 1)
                writeLevel(BigConfig_9500, 44, BigConfig_5000, 244, CheckBox25.Checked, 1)
                writeLevel(BigConfig_9500, 44, BigConfig_5500, 244, CheckBox22.Checked, 1)

            End If


            ' IIf returns Object, so the constant 1 or 0 is boxed, and CUShort converts it back.
            ' IIf evaluates both branches, which has no effect here because both are constants.
            BigConfig_2200.ConfigList(60).IndataValue = CUShort(IIf(CheckBox81.Checked, 1, 0))


            ' Each address fills two items: Addr2 with Addr1 in the first and Addr4 with Addr3 in
            ' the second, with the even-numbered part shifted left. The controls are not in item
            ' order: IpAddr1 goes to 61-62, IpAddr3 to 63-64, IpAddr2 to 65-66 and IpAddr4 to
            ' 67-68.
            BigConfig_2200.ConfigList(61).IndataValue = CUShort((IpAddr1.Addr2 << 8) + IpAddr1.Addr1)
            BigConfig_2200.ConfigList(62).IndataValue = CUShort((IpAddr1.Addr4 << 8) + IpAddr1.Addr3)

            BigConfig_2200.ConfigList(63).IndataValue = CUShort((IpAddr3.Addr2 << 8) + IpAddr3.Addr1)
            BigConfig_2200.ConfigList(64).IndataValue = CUShort((IpAddr3.Addr4 << 8) + IpAddr3.Addr3)

            BigConfig_2200.ConfigList(65).IndataValue = CUShort((IpAddr2.Addr2 << 8) + IpAddr2.Addr1)
            BigConfig_2200.ConfigList(66).IndataValue = CUShort((IpAddr2.Addr4 << 8) + IpAddr2.Addr3)

            BigConfig_2200.ConfigList(67).IndataValue = CUShort((IpAddr4.Addr2 << 8) + IpAddr4.Addr1)
            BigConfig_2200.ConfigList(68).IndataValue = CUShort((IpAddr4.Addr4 << 8) + IpAddr4.Addr3)


            ' The "&H0" prefix makes CLng read the text as hexadecimal and turns empty text into
            ' 0. Example: MAC2 "2B" and MAC1 "1A" give 43 << 8 = 11008, plus 26, which is 11034
            ' (&H2B1A). Non-hex text throws and jumps to the Catch. A low part above FF, such as
            ' "100", adds 256 and so carries into the upper byte. A total above 65535 makes
            ' CUShort throw.
            BigConfig_2200.ConfigList(69).IndataValue = CUShort((CLng("&H0" & MAC2.Text) << 8) + CLng("&H0" & MAC1.Text))
            BigConfig_2200.ConfigList(70).IndataValue = CUShort((CLng("&H0" & MAC4.Text) << 8) + CLng("&H0" & MAC3.Text))
            BigConfig_2200.ConfigList(71).IndataValue = CUShort((CLng("&H0" & MAC6.Text) << 8) + CLng("&H0" & MAC5.Text))
            ' setEnableInfo combines the three option boxes into one value. CUShort throws if that
            ' value falls outside 0 to 65535.
            BigConfig_2200.ConfigList(108).IndataValue = CUShort(setEnableInfo(CheckBox1.Checked, CheckBox2.Checked, CheckBox3.Checked))

            ' One 0-or-1 item per lock box: CheckBox6, 7, 12 and 13 go to items 67, 68, 69 and 70.
            BigConfig_9500.ConfigList(67).IndataValue = CUShort(IIf(CheckBox6.Checked, 1, 0))
            BigConfig_9500.ConfigList(68).IndataValue = CUShort(IIf(CheckBox7.Checked, 1, 0))
            BigConfig_9500.ConfigList(69).IndataValue = CUShort(IIf(CheckBox12.Checked, 1, 0))
            BigConfig_9500.ConfigList(70).IndataValue = CUShort(IIf(CheckBox13.Checked, 1, 0))

            ' SelectedIndex is -1 when nothing is chosen. CUShort(-1) then throws
            ' OverflowException, so the Catch fires and items 77 onward keep their old contents.
            BigConfig_2200.ConfigList(75).IndataValue = CUShort(MyCombobox1.SelectedIndex)

            ' Items 77 to 88 are each built from a text-box pair, with the lower-numbered box in
            ' the upper byte. Every three consecutive items take six boxes. The box numbers step
            ' down within each triple (155, 153, 151) and jump between triples, so the pairing
            ' cannot be derived from control numbers and must be kept as listed.
            BigConfig_2200.ConfigList(77).IndataValue = CUShort((CLng("&H0" + TextBox155.Text) << 8) + CLng("&H0" + TextBox156.Text))
            BigConfig_2200.ConfigList(78).IndataValue = CUShort((CLng("&H0" + TextBox153.Text) << 8) + CLng("&H0" + TextBox154.Text))
            BigConfig_2200.ConfigList(79).IndataValue = CUShort((CLng("&H0" + TextBox151.Text) << 8) + CLng("&H0" + TextBox152.Text))
            BigConfig_2200.ConfigList(80).IndataValue = CUShort((CLng("&H0" + TextBox167.Text) << 8) + CLng("&H0" + TextBox168.Text))
            BigConfig_2200.ConfigList(81).IndataValue = CUShort((CLng("&H0" + TextBox165.Text) << 8) + CLng("&H0" + TextBox166.Text))
            BigConfig_2200.ConfigList(82).IndataValue = CUShort((CLng("&H0" + TextBox163.Text) << 8) + CLng("&H0" + TextBox164.Text))
            BigConfig_2200.ConfigList(83).IndataValue = CUShort((CLng("&H0" + TextBox179.Text) << 8) + CLng("&H0" + TextBox180.Text))
            BigConfig_2200.ConfigList(84).IndataValue = CUShort((CLng("&H0" + TextBox177.Text) << 8) + CLng("&H0" + TextBox178.Text))
            BigConfig_2200.ConfigList(85).IndataValue = CUShort((CLng("&H0" + TextBox175.Text) << 8) + CLng("&H0" + TextBox176.Text))
            BigConfig_2200.ConfigList(86).IndataValue = CUShort((CLng("&H0" + TextBox191.Text) << 8) + CLng("&H0" + TextBox192.Text))
            BigConfig_2200.ConfigList(87).IndataValue = CUShort((CLng("&H0" + TextBox189.Text) << 8) + CLng("&H0" + TextBox190.Text))
            BigConfig_2200.ConfigList(88).IndataValue = CUShort((CLng("&H0" + TextBox187.Text) << 8) + CLng("&H0" + TextBox188.Text))


            ' Item 89 is not written. This block restarts at 90 and runs to 101 with the same
            ' pairing rule.
            BigConfig_2200.ConfigList(90).IndataValue = CUShort((CLng("&H0" + TextBox239.Text) << 8) + CLng("&H0" + TextBox240.Text))
            BigConfig_2200.ConfigList(91).IndataValue = CUShort((CLng("&H0" + TextBox237.Text) << 8) + CLng("&H0" + TextBox238.Text))
            BigConfig_2200.ConfigList(92).IndataValue = CUShort((CLng("&H0" + TextBox235.Text) << 8) + CLng("&H0" + TextBox236.Text))
            BigConfig_2200.ConfigList(93).IndataValue = CUShort((CLng("&H0" + TextBox227.Text) << 8) + CLng("&H0" + TextBox228.Text))
            BigConfig_2200.ConfigList(94).IndataValue = CUShort((CLng("&H0" + TextBox225.Text) << 8) + CLng("&H0" + TextBox226.Text))
            BigConfig_2200.ConfigList(95).IndataValue = CUShort((CLng("&H0" + TextBox223.Text) << 8) + CLng("&H0" + TextBox224.Text))
            BigConfig_2200.ConfigList(96).IndataValue = CUShort((CLng("&H0" + TextBox215.Text) << 8) + CLng("&H0" + TextBox216.Text))
            BigConfig_2200.ConfigList(97).IndataValue = CUShort((CLng("&H0" + TextBox213.Text) << 8) + CLng("&H0" + TextBox214.Text))
            BigConfig_2200.ConfigList(98).IndataValue = CUShort((CLng("&H0" + TextBox211.Text) << 8) + CLng("&H0" + TextBox212.Text))
            BigConfig_2200.ConfigList(99).IndataValue = CUShort((CLng("&H0" + TextBox203.Text) << 8) + CLng("&H0" + TextBox204.Text))
            BigConfig_2200.ConfigList(100).IndataValue = CUShort((CLng("&H0" + TextBox201.Text) << 8) + CLng("&H0" + TextBox202.Text))
            BigConfig_2200.ConfigList(101).IndataValue = CUShort((CLng("&H0" + TextBox199.Text) << 8) + CLng("&H0" + TextBox200.Text))


            ' Same packing into BigConfig_9500, items 31 to 42. A bad text box here leaves all
            ' later BigConfig_9500 items with their old values.
            BigConfig_9500.ConfigList(31).IndataValue = CUShort((CLng("&H0" + TextBox335.Text) << 8) + CLng("&H0" + TextBox336.Text))
            BigConfig_9500.ConfigList(32).IndataValue = CUShort((CLng("&H0" + TextBox333.Text) << 8) + CLng("&H0" + TextBox334.Text))
            BigConfig_9500.ConfigList(33).IndataValue = CUShort((CLng("&H0" + TextBox331.Text) << 8) + CLng("&H0" + TextBox332.Text))
            BigConfig_9500.ConfigList(34).IndataValue = CUShort((CLng("&H0" + TextBox311.Text) << 8) + CLng("&H0" + TextBox312.Text))
            BigConfig_9500.ConfigList(35).IndataValue = CUShort((CLng("&H0" + TextBox309.Text) << 8) + CLng("&H0" + TextBox310.Text))
            BigConfig_9500.ConfigList(36).IndataValue = CUShort((CLng("&H0" + TextBox307.Text) << 8) + CLng("&H0" + TextBox308.Text))
            BigConfig_9500.ConfigList(37).IndataValue = CUShort((CLng("&H0" + TextBox287.Text) << 8) + CLng("&H0" + TextBox288.Text))
            BigConfig_9500.ConfigList(38).IndataValue = CUShort((CLng("&H0" + TextBox285.Text) << 8) + CLng("&H0" + TextBox286.Text))
            BigConfig_9500.ConfigList(39).IndataValue = CUShort((CLng("&H0" + TextBox283.Text) << 8) + CLng("&H0" + TextBox284.Text))
            BigConfig_9500.ConfigList(40).IndataValue = CUShort((CLng("&H0" + TextBox263.Text) << 8) + CLng("&H0" + TextBox264.Text))
            BigConfig_9500.ConfigList(41).IndataValue = CUShort((CLng("&H0" + TextBox261.Text) << 8) + CLng("&H0" + TextBox262.Text))
            BigConfig_9500.ConfigList(42).IndataValue = CUShort((CLng("&H0" + TextBox259.Text) << 8) + CLng("&H0" + TextBox260.Text))


            ' Item 43 is not written here. This block covers 44 to 55 and is the last step, so it
            ' runs only when every earlier conversion succeeded.
            BigConfig_9500.ConfigList(44).IndataValue = CUShort((CLng("&H0" + TextBox323.Text) << 8) + CLng("&H0" + TextBox324.Text))
            BigConfig_9500.ConfigList(45).IndataValue = CUShort((CLng("&H0" + TextBox321.Text) << 8) + CLng("&H0" + TextBox322.Text))
            BigConfig_9500.ConfigList(46).IndataValue = CUShort((CLng("&H0" + TextBox319.Text) << 8) + CLng("&H0" + TextBox320.Text))
            BigConfig_9500.ConfigList(47).IndataValue = CUShort((CLng("&H0" + TextBox299.Text) << 8) + CLng("&H0" + TextBox300.Text))
            BigConfig_9500.ConfigList(48).IndataValue = CUShort((CLng("&H0" + TextBox297.Text) << 8) + CLng("&H0" + TextBox298.Text))
            BigConfig_9500.ConfigList(49).IndataValue = CUShort((CLng("&H0" + TextBox295.Text) << 8) + CLng("&H0" + TextBox296.Text))
            BigConfig_9500.ConfigList(50).IndataValue = CUShort((CLng("&H0" + TextBox275.Text) << 8) + CLng("&H0" + TextBox276.Text))
            BigConfig_9500.ConfigList(51).IndataValue = CUShort((CLng("&H0" + TextBox273.Text) << 8) + CLng("&H0" + TextBox274.Text))
            BigConfig_9500.ConfigList(52).IndataValue = CUShort((CLng("&H0" + TextBox271.Text) << 8) + CLng("&H0" + TextBox272.Text))
            BigConfig_9500.ConfigList(53).IndataValue = CUShort((CLng("&H0" + TextBox251.Text) << 8) + CLng("&H0" + TextBox252.Text))
            BigConfig_9500.ConfigList(54).IndataValue = CUShort((CLng("&H0" + TextBox249.Text) << 8) + CLng("&H0" + TextBox250.Text))
            BigConfig_9500.ConfigList(55).IndataValue = CUShort((CLng("&H0" + TextBox247.Text) << 8) + CLng("&H0" + TextBox248.Text))

        Catch ex As Exception
            ' The exception is neither shown nor rethrown, so the method returns normally even
            ' when it stopped partway.
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Selects captions by NorleNix.Common.Language. The two Chinese values get their own branches,
    ''' and every other value falls to English. The three branches set the same controls, so a
    ''' control added to one branch must be added to the other two, or it keeps its previous caption
    ''' after a language switch.
    ''' </summary>
    Public Sub Linguister()

        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then

            ' CheckBox24 and CheckBox23 are the boxes WriteValue passes to writeLevel with
            ' BigConfig_5000 and BigConfig_5500 respectively. The same holds for each later
            ' Technician/Operator pair.
            CheckBox24.Text = "技术员"
            CheckBox23.Text = "操作员"

            CheckBox4.Text = "技术员"
            CheckBox5.Text = "操作员"

            ' The port labels are not numbered in order. Label36 is port 3 and Label35 is port 4,
            ' and this holds in all three branches.
            GroupBox3.Text = "网络"
            CheckBox81.Text = "网络设置"
            Label32.Text = "IP地址"
            Label31.Text = "默认网关"
            Label30.Text = "MAC地址"
            Label29.Text = "子网掩码"
            Label28.Text = "DNS地址"
            Label33.Text = "网口1"
            Label34.Text = "网口2"
            Label36.Text = "网口3"
            Label35.Text = "网口4"

            CheckBox1.Text = "环网断开报警使能"
            CheckBox2.Text = "自动应答"
            CheckBox3.Text = "报警自锁"

            ' Each lock box is followed by the level pair that WriteValue ties to the same
            ' BigConfig_9500 item. CheckBox6 goes with 8 and 9 for item 67, through to CheckBox13
            ' with 16 and 17 for item 70.
            CheckBox6.Text = "ETHERNET1锁定使能"
            CheckBox8.Text = "技术员"
            CheckBox9.Text = "操作员"

            CheckBox7.Text = "ETHERNET2锁定使能"
            CheckBox10.Text = "技术员"
            CheckBox11.Text = "操作员"

            CheckBox12.Text = "ETHERNET3锁定使能"
            CheckBox14.Text = "技术员"
            CheckBox15.Text = "操作员"

            CheckBox13.Text = "ETHERNET4锁定使能"
            CheckBox16.Text = "技术员"
            CheckBox17.Text = "操作员"


            GroupBox5.Text = "白名单"
            Label15.Text = "白名单设置"

            ' Label numbers run out of order within each whitelist group. The index in the
            ' caption, not the control name, gives the slot.
            GroupBox6.Text = "白名单1"
            Label16.Text = "MAC地址1"
            Label17.Text = "MAC地址2"
            Label18.Text = "MAC地址3"
            Label19.Text = "MAC地址4"
            Label23.Text = "MAC地址5"
            Label22.Text = "MAC地址6"
            Label21.Text = "MAC地址7"
            Label20.Text = "MAC地址8"

            GroupBox7.Text = "白名单2"
            Label50.Text = "MAC地址1"
            Label48.Text = "MAC地址2"
            Label27.Text = "MAC地址3"
            Label25.Text = "MAC地址4"
            Label49.Text = "MAC地址5"
            Label47.Text = "MAC地址6"
            Label26.Text = "MAC地址7"
            Label24.Text = "MAC地址8"

            ' CheckBox19/18, 21/20 and 25/22 are the level pairs WriteValue attaches to
            ' BigConfig_2200 item 75 (the combo box), BigConfig_2200 item 77 and BigConfig_9500
            ' item 44.
            CheckBox19.Text = "技术员"
            CheckBox21.Text = "技术员"
            CheckBox25.Text = "技术员"

            CheckBox18.Text = "操作员"
            CheckBox20.Text = "操作员"
            CheckBox22.Text = "操作员"


        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            ' Same controls, and the same pairing of Technician and Operator captions, as the
            ' Simplified branch.
            CheckBox24.Text = "技術員"
            CheckBox23.Text = "操作員"

            CheckBox4.Text = "技術員"
            CheckBox5.Text = "操作員"

            GroupBox3.Text = "網絡"
            CheckBox81.Text = "網絡設置"
            Label32.Text = "IP地址"
            Label31.Text = "默認網關"
            Label30.Text = "MAC地址"
            Label29.Text = "子網掩碼"
            Label28.Text = "DNS地址"
            Label33.Text = "網口1"
            Label34.Text = "網口2"
            Label36.Text = "網口3"
            Label35.Text = "網口4"

            CheckBox1.Text = "環網斷開報警使能"
            CheckBox2.Text = "自動應答"
            CheckBox3.Text = "報警自鎖"

            CheckBox6.Text = "ETHERNET1鎖定使能"
            CheckBox8.Text = "技術員"
            CheckBox9.Text = "操作員"

            CheckBox7.Text = "ETHERNET2鎖定使能"
            CheckBox10.Text = "技術員"
            CheckBox11.Text = "操作員"

            CheckBox12.Text = "ETHERNET3鎖定使能"
            CheckBox14.Text = "技術員"
            CheckBox15.Text = "操作員"

            CheckBox13.Text = "ETHERNET4鎖定使能"
            CheckBox16.Text = "技術員"
            CheckBox17.Text = "操作員"

            GroupBox5.Text = "白名單"
            Label15.Text = "白名單設置"

            GroupBox6.Text = "白名單1"
            Label16.Text = "MAC地址1"
            Label17.Text = "MAC地址2"
            Label18.Text = "MAC地址3"
            Label19.Text = "MAC地址4"
            Label23.Text = "MAC地址5"
            Label22.Text = "MAC地址6"
            Label21.Text = "MAC地址7"
            Label20.Text = "MAC地址8"

            GroupBox7.Text = "白名單2"
            Label50.Text = "MAC地址1"
            Label48.Text = "MAC地址2"
            Label27.Text = "MAC地址3"
            Label25.Text = "MAC地址4"
            Label49.Text = "MAC地址5"
            Label47.Text = "MAC地址6"
            Label26.Text = "MAC地址7"
            Label24.Text = "MAC地址8"

            CheckBox19.Text = "技術員"
            CheckBox21.Text = "技術員"
            CheckBox25.Text = "技術員"

            CheckBox18.Text = "操作員"
            CheckBox20.Text = "操作員"
            CheckBox22.Text = "操作員"


        Else
            ' Fallback for any language value other than the two Chinese ones, including values
            ' added to the enumeration later.
            CheckBox24.Text = "Technician"
            CheckBox23.Text = "Operator"

            CheckBox4.Text = "Technician"
            CheckBox5.Text = "Operator"

            GroupBox3.Text = "Internet"
            CheckBox81.Text = "Net Setting"

            Label32.Text = "IP"
            Label31.Text = "Default Gateway"
            Label30.Text = "MAC"
            Label29.Text = "Subnet Mask"
            Label28.Text = "DNS"

            Label33.Text = "Internet 1"
            Label34.Text = "Internet 2"
            Label36.Text = "Internet 3"
            Label35.Text = "Internet4"


            CheckBox1.Text = "Ring Net Disconnection Alarm"
            CheckBox2.Text = "Auto-answer"
            CheckBox3.Text = "Alarm Self-locking"


            CheckBox6.Text = "ETHERNET1 Lock Enable"
            CheckBox8.Text = "Technician"
            CheckBox9.Text = "Operator"

            CheckBox7.Text = "ETHERNET2 Lock Enable"
            CheckBox10.Text = "Technician"
            CheckBox11.Text = "Operator"

            CheckBox12.Text = "ETHERNET3 Lock Enable"
            CheckBox14.Text = "Technician"
            CheckBox15.Text = "Operator"

            CheckBox13.Text = "ETHERNET4 Lock Enable"
            CheckBox16.Text = "Technician"
            CheckBox17.Text = "Operator"


            GroupBox5.Text = "Whitelist"
            Label15.Text = "Whitelist Set"

            GroupBox6.Text = "Whitelist1"
            Label16.Text = "MAC 1"
            Label17.Text = "MAC 2"
            Label18.Text = "MAC 3"
            Label19.Text = "MAC 4"
            Label23.Text = "MAC 5"
            Label22.Text = "MAC 6"
            Label21.Text = "MAC 7"
            Label20.Text = "MAC 8"

            GroupBox7.Text = "Whitelist2"
            Label50.Text = "MAC 1"
            Label48.Text = "MAC 2"
            Label27.Text = "MAC 3"
            Label25.Text = "MAC 4"
            Label49.Text = "MAC 5"
            Label47.Text = "MAC 6"
            Label26.Text = "MAC 7"
            Label24.Text = "MAC 8"

            CheckBox19.Text = "Technician"
            CheckBox21.Text = "Technician"
            CheckBox25.Text = "Technician"

            CheckBox18.Text = "Operator"
            CheckBox20.Text = "Operator"
            CheckBox22.Text = "Operator"

        End If

    End Sub


End Class
