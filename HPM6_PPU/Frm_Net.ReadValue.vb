' Copies the configuration words held in BigConfig_2200 and BigConfig_9500 onto this form's
' controls in one pass inside ReadValue. Every value is read from a ConfigList entry's
' IndataValue. Check boxes are set either through readLevel, which is given an entry together with
' BigConfig_5000 or BigConfig_5500, or by a test against 1. Sixteen-bit words are split into low
' and high bytes for the address boxes, and bytes are shown as two-digit hex text. Apart from
' ReadValueFlag in the Catch, the method only sets control properties and writes nothing back to
' the configurations.
Imports NorleNix.MySec.PubSub
Imports NorleNix.Share
Imports NorleNix.Action
Imports NorleNix.MySec.PubSub.PubSubBase

Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class Frm_Net
    Inherits System.Windows.Forms.Form

#Region "公共方法"
    ''' <summary>
    ''' 读取面板上的值
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReadValue()
        ' Any exception, such as an index past the end of a ConfigList, is reported by the
        ' Catch. Filling then stops at the failing line, and every control assigned after it keeps
        ' what it showed before. The order of these assignments therefore decides which controls
        ' are left unchanged.
        Try
            ' The readLevel lines come in pairs that share the first two arguments and differ only
            ' in passing BigConfig_5000 or BigConfig_5500, so each pair of boxes shows the same
            ' entry against both. The entry here, 2200 index 60, is read again for CheckBox81
            ' below.
            CheckBox24.Checked = readLevel(BigConfig_2200, 60, BigConfig_5000, 82)
            CheckBox23.Checked = readLevel(BigConfig_2200, 60, BigConfig_5500, 82)
            ' Index 108 of BigConfig_2200 also feeds CheckBox1 to CheckBox3 through getEnableInfo
            ' below, so these boxes and those three reflect the same stored word.
            CheckBox4.Checked = readLevel(BigConfig_2200, 108, BigConfig_5000, 82)
            CheckBox5.Checked = readLevel(BigConfig_2200, 108, BigConfig_5500, 82)

            ' For BigConfig_9500 sources the second index is 244 rather than 82. Entries 67 to 70
            ' are read again, each tested against 1, for CheckBox6, CheckBox7, CheckBox12 and
            ' CheckBox13 below.
            CheckBox8.Checked = readLevel(BigConfig_9500, 67, BigConfig_5000, 244)
            CheckBox9.Checked = readLevel(BigConfig_9500, 67, BigConfig_5500, 244)
            CheckBox10.Checked = readLevel(BigConfig_9500, 68, BigConfig_5000, 244)
            CheckBox11.Checked = readLevel(BigConfig_9500, 68, BigConfig_5500, 244)

            CheckBox14.Checked = readLevel(BigConfig_9500, 69, BigConfig_5000, 244)
            CheckBox15.Checked = readLevel(BigConfig_9500, 69, BigConfig_5500, 244)
            CheckBox16.Checked = readLevel(BigConfig_9500, 70, BigConfig_5000, 244)
            CheckBox17.Checked = readLevel(BigConfig_9500, 70, BigConfig_5500, 244)

            ' Index 75 of BigConfig_2200 is the same word later used directly as
            ' MyCombobox1.SelectedIndex.
            CheckBox19.Checked = readLevel(BigConfig_2200, 75, BigConfig_5000, 82)
            CheckBox18.Checked = readLevel(BigConfig_2200, 75, BigConfig_5500, 82)
            ' Unlike the other BigConfig_2200 rows, index 77 is paired with 244, not 82. Word 77
            ' is also the first of the words shown as hex in TextBox156 to TextBox151.
            CheckBox21.Checked = readLevel(BigConfig_2200, 77, BigConfig_5000, 244)
            CheckBox20.Checked = readLevel(BigConfig_2200, 77, BigConfig_5500, 244)

            ' BigConfig_9500 index 44 is also the first word of the hex group shown in TextBox324
            ' to TextBox319.
            CheckBox25.Checked = readLevel(BigConfig_9500, 44, BigConfig_5000, 244)
            CheckBox22.Checked = readLevel(BigConfig_9500, 44, BigConfig_5500, 244)

            ' IIf returns Object, which is converted to Boolean for Checked. The box is ticked
            ' only when the stored value is exactly 1, so 2 or any other non-zero value leaves it
            ' clear.
            CheckBox81.Checked = IIf(BigConfig_2200.ConfigList(60).IndataValue = 1, True, False)

            ' Each address takes two consecutive words, low byte first. For example, a word of 448
            ' (0x01C0) gives Addr1 = 448 Mod 256 = 192 and Addr2 = 448 >> 8 = 1. The shift keeps
            ' every bit above the low byte, so Addr2 is a single byte only while the word is below
            ' 65536.
            IpAddr1.Addr1 = BigConfig_2200.ConfigList(61).IndataValue Mod 256
            IpAddr1.Addr2 = BigConfig_2200.ConfigList(61).IndataValue >> 8
            IpAddr1.Addr3 = BigConfig_2200.ConfigList(62).IndataValue Mod 256
            IpAddr1.Addr4 = BigConfig_2200.ConfigList(62).IndataValue >> 8

            ' IpAddr3 takes words 63 and 64, which lie between those of IpAddr1 and IpAddr2, so
            ' the box numbering does not follow the word order.
            IpAddr3.Addr1 = BigConfig_2200.ConfigList(63).IndataValue Mod 256
            IpAddr3.Addr2 = BigConfig_2200.ConfigList(63).IndataValue >> 8
            IpAddr3.Addr3 = BigConfig_2200.ConfigList(64).IndataValue Mod 256
            IpAddr3.Addr4 = BigConfig_2200.ConfigList(64).IndataValue >> 8

            IpAddr2.Addr1 = BigConfig_2200.ConfigList(65).IndataValue Mod 256
            IpAddr2.Addr2 = BigConfig_2200.ConfigList(65).IndataValue >> 8
            IpAddr2.Addr3 = BigConfig_2200.ConfigList(66).IndataValue Mod 256
            IpAddr2.Addr4 = BigConfig_2200.ConfigList(66).IndataValue >> 8

            ' IpAddr4 takes the last pair, words 67 and 68, in the same low-byte-first order.
            IpAddr4.Addr1 = BigConfig_2200.ConfigList(67).IndataValue Mod 256
            IpAddr4.Addr2 = BigConfig_2200.ConfigList(67).IndataValue >> 8
            IpAddr4.Addr3 = BigConfig_2200.ConfigList(68).IndataValue Mod 256
            IpAddr4.Addr4 = BigConfig_2200.ConfigList(68).IndataValue >> 8

            ' The six MAC bytes come from three words, 69 to 71, low byte first. Prefixing "00"
            ' and keeping the rightmost two characters pads Hex output to two upper-case digits. A
            ' byte of 10 gives "A", then "00A", then "0A", while 255 gives "FF".
            MAC1.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(69).IndataValue Mod 256), 2)
            MAC2.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(69).IndataValue >> 8), 2)
            MAC3.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(70).IndataValue Mod 256), 2)
            MAC4.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(70).IndataValue >> 8), 2)
            MAC5.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(71).IndataValue Mod 256), 2)
            MAC6.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(71).IndataValue >> 8), 2)

            ' getEnableInfo gets the same word, index 108, with positions 0, 1 and 2, one for each
            ' box.
            CheckBox1.Checked = getEnableInfo(BigConfig_2200.ConfigList(108).IndataValue, 0)
            CheckBox2.Checked = getEnableInfo(BigConfig_2200.ConfigList(108).IndataValue, 1)
            CheckBox3.Checked = getEnableInfo(BigConfig_2200.ConfigList(108).IndataValue, 2)
            ' These four use the same strict test against 1 as CheckBox81, applied to
            ' BigConfig_9500 entries 67 to 70.
            CheckBox6.Checked = IIf(BigConfig_9500.ConfigList(67).IndataValue = 1, True, False)
            CheckBox7.Checked = IIf(BigConfig_9500.ConfigList(68).IndataValue = 1, True, False)
            CheckBox12.Checked = IIf(BigConfig_9500.ConfigList(69).IndataValue = 1, True, False)
            CheckBox13.Checked = IIf(BigConfig_9500.ConfigList(70).IndataValue = 1, True, False)
            ' The stored value is used directly as a list position, so 0 selects the first item. A
            ' value the control rejects throws, and the fill stops here.
            MyCombobox1.SelectedIndex = BigConfig_2200.ConfigList(75).IndataValue

            ' From here, each group of three consecutive words fills six boxes as two-digit hex,
            ' low byte first, with the box numbers counting down. Word 77 goes to TextBox156 (low)
            ' and TextBox155 (high), and word 79 goes to TextBox152 and TextBox151.
            TextBox156.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(77).IndataValue Mod 256), 2)
            TextBox155.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(77).IndataValue >> 8), 2)
            TextBox154.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(78).IndataValue Mod 256), 2)
            TextBox153.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(78).IndataValue >> 8), 2)
            TextBox152.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(79).IndataValue Mod 256), 2)
            TextBox151.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(79).IndataValue >> 8), 2)

            ' Words 80 to 82 here and 83 to 85 next follow on, and each group starts its box
            ' numbers twelve higher than the group before: 156, 168, 180, 192.
            TextBox168.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(80).IndataValue Mod 256), 2)
            TextBox167.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(80).IndataValue >> 8), 2)
            TextBox166.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(81).IndataValue Mod 256), 2)
            TextBox165.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(81).IndataValue >> 8), 2)
            TextBox164.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(82).IndataValue Mod 256), 2)
            TextBox163.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(82).IndataValue >> 8), 2)

            TextBox180.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(83).IndataValue Mod 256), 2)
            TextBox179.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(83).IndataValue >> 8), 2)
            TextBox178.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(84).IndataValue Mod 256), 2)
            TextBox177.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(84).IndataValue >> 8), 2)
            TextBox176.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(85).IndataValue Mod 256), 2)
            TextBox175.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(85).IndataValue >> 8), 2)

            TextBox192.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(86).IndataValue Mod 256), 2)
            TextBox191.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(86).IndataValue >> 8), 2)
            TextBox190.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(87).IndataValue Mod 256), 2)
            TextBox189.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(87).IndataValue >> 8), 2)
            TextBox188.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(88).IndataValue Mod 256), 2)
            TextBox187.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(88).IndataValue >> 8), 2)

            ' No word 89 is read. This group starts at 90, and from here the starting box numbers
            ' fall by twelve per group (240, 228, 216, 204) while the words keep rising.
            TextBox240.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(90).IndataValue Mod 256), 2)
            TextBox239.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(90).IndataValue >> 8), 2)
            TextBox238.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(91).IndataValue Mod 256), 2)
            TextBox237.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(91).IndataValue >> 8), 2)
            TextBox236.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(92).IndataValue Mod 256), 2)
            TextBox235.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(92).IndataValue >> 8), 2)

            TextBox228.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(93).IndataValue Mod 256), 2)
            TextBox227.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(93).IndataValue >> 8), 2)
            TextBox226.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(94).IndataValue Mod 256), 2)
            TextBox225.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(94).IndataValue >> 8), 2)
            TextBox224.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(95).IndataValue Mod 256), 2)
            TextBox223.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(95).IndataValue >> 8), 2)

            TextBox216.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(96).IndataValue Mod 256), 2)
            TextBox215.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(96).IndataValue >> 8), 2)
            TextBox214.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(97).IndataValue Mod 256), 2)
            TextBox213.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(97).IndataValue >> 8), 2)
            TextBox212.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(98).IndataValue Mod 256), 2)
            TextBox211.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(98).IndataValue >> 8), 2)

            TextBox204.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(99).IndataValue Mod 256), 2)
            TextBox203.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(99).IndataValue >> 8), 2)
            TextBox202.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(100).IndataValue Mod 256), 2)
            TextBox201.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(100).IndataValue >> 8), 2)
            TextBox200.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(101).IndataValue Mod 256), 2)
            TextBox199.Text = Strings.Right("00" & Hex(BigConfig_2200.ConfigList(101).IndataValue >> 8), 2)
            ' The BigConfig_9500 hex groups start here. Words 31 to 42 go in four groups of three
            ' into boxes starting at 336, 312, 288 and 264, a step of twenty-four between groups.
            TextBox336.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(31).IndataValue Mod 256), 2)
            TextBox335.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(31).IndataValue >> 8), 2)
            TextBox334.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(32).IndataValue Mod 256), 2)
            TextBox333.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(32).IndataValue >> 8), 2)
            TextBox332.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(33).IndataValue Mod 256), 2)
            TextBox331.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(33).IndataValue >> 8), 2)

            TextBox312.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(34).IndataValue Mod 256), 2)
            TextBox311.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(34).IndataValue >> 8), 2)
            TextBox310.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(35).IndataValue Mod 256), 2)
            TextBox309.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(35).IndataValue >> 8), 2)
            TextBox308.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(36).IndataValue Mod 256), 2)
            TextBox307.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(36).IndataValue >> 8), 2)

            TextBox288.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(37).IndataValue Mod 256), 2)
            TextBox287.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(37).IndataValue >> 8), 2)
            TextBox286.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(38).IndataValue Mod 256), 2)
            TextBox285.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(38).IndataValue >> 8), 2)
            TextBox284.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(39).IndataValue Mod 256), 2)
            TextBox283.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(39).IndataValue >> 8), 2)

            TextBox264.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(40).IndataValue Mod 256), 2)
            TextBox263.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(40).IndataValue >> 8), 2)
            TextBox262.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(41).IndataValue Mod 256), 2)
            TextBox261.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(41).IndataValue >> 8), 2)
            TextBox260.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(42).IndataValue Mod 256), 2)
            TextBox259.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(42).IndataValue >> 8), 2)

            ' No word 43 of BigConfig_9500 is read. The second run, words 44 to 55, starts its
            ' groups at 324, 300, 276 and 252, each twelve below the matching group of the first
            ' run.
            TextBox324.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(44).IndataValue Mod 256), 2)
            TextBox323.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(44).IndataValue >> 8), 2)
            TextBox322.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(45).IndataValue Mod 256), 2)
            TextBox321.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(45).IndataValue >> 8), 2)
            TextBox320.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(46).IndataValue Mod 256), 2)
            TextBox319.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(46).IndataValue >> 8), 2)

            TextBox300.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(47).IndataValue Mod 256), 2)
            TextBox299.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(47).IndataValue >> 8), 2)
            TextBox298.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(48).IndataValue Mod 256), 2)
            TextBox297.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(48).IndataValue >> 8), 2)
            TextBox296.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(49).IndataValue Mod 256), 2)
            TextBox295.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(49).IndataValue >> 8), 2)

            TextBox276.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(50).IndataValue Mod 256), 2)
            TextBox275.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(50).IndataValue >> 8), 2)
            TextBox274.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(51).IndataValue Mod 256), 2)
            TextBox273.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(51).IndataValue >> 8), 2)
            TextBox272.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(52).IndataValue Mod 256), 2)
            TextBox271.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(52).IndataValue >> 8), 2)

            ' Words 53 to 55 fill the last six boxes. When no exception occurs, ReadValueFlag
            ' keeps its value, because only the Catch changes it.
            TextBox252.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(53).IndataValue Mod 256), 2)
            TextBox251.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(53).IndataValue >> 8), 2)
            TextBox250.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(54).IndataValue Mod 256), 2)
            TextBox249.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(54).IndataValue >> 8), 2)
            TextBox248.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(55).IndataValue Mod 256), 2)
            TextBox247.Text = Strings.Right("00" & Hex(BigConfig_9500.ConfigList(55).IndataValue >> 8), 2)
        Catch ex As Exception
            ' The reload ends here: under Mono, closing the box enables the page again,
            ' which would read and fail again without end.
            ReadValueFlag = False
            ' Me.Text puts the form's caption into the message so it names the page that failed.
            ' MsgBox waits for the user before ReadValue returns.
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub


#End Region

End Class
