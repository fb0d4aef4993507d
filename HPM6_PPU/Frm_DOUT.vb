' Loads and stores a digital-output configuration page for sixteen channels, where channel n uses
' the four ConfigList entries starting at 4*n. ReadValue fills the page from ThisConfig, from two
' level tables and from two string tables. For each channel it calls getContent to pick a radio
' button and a list for entry 4*n+1, and setContent writes that choice back using the same
' encoding. In entry 4*n+1, a value below 500 is an index into an alarm list, and a value of 500
' or more is 500 plus an index into an output list. ByHand is False while the getContent calls and
' the text loads run, and it is set True again afterwards, including when loading fails.
Imports NorleNix.Common

Partial Public Class Frm_DOUT
    Inherits Form

    ''' <summary>
    ''' Shows the stored assignment for channel Item. The value of index decides which half of the
    ''' encoding applies, and ConfigList(1 + 4 * Item) supplies the list position. ReadValue passes
    ''' that same entry's value as index, so the two agree. For example, Item 3 with a stored value
    ''' of 507 reads ConfigList(13), checks the right button, loads the output list and selects
    ''' position 7. A stored value of 12 instead checks the left button, loads the alarm list and
    ''' selects position 12. Simplified and traditional Chinese have their own lists, and any other
    ''' language uses the _E lists.
    ''' </summary>
    Public Sub getContent(ByVal com As ComboBox, ByVal index As Integer, ByVal Item As UShort, ByVal RadioButtonL As RadioButton, ByVal RadioButtonR As RadioButton)
        '取得项内容
        If Language = _Language.简体中文 Then
            ' Values of 500 and above belong to the output list, so 500 is subtracted to get the
            ' list position. A position outside the list makes SelectedIndex throw
            ' ArgumentOutOfRangeException, which ends up in ReadValue's Catch.
            If index >= 500 Then
                RadioButtonL.Checked = False
                RadioButtonR.Checked = True
                ' Items are cleared before AddRange so that the list never holds both sets of
                ' entries when a channel switches halves.
                com.Items.Clear()
                com.Items.AddRange(Output_C)
                com.SelectedIndex = ThisConfig.ConfigList(1 + 4 * Item).IndataValue - 500

            Else
                RadioButtonL.Checked = True
                RadioButtonR.Checked = False
                com.Items.Clear()
                com.Items.AddRange(OutputAlarm_C)
                com.SelectedIndex = ThisConfig.ConfigList(1 + 4 * Item).IndataValue
            End If

        ElseIf Language = _Language.繁体中文 Then
            If index >= 500 Then
                RadioButtonL.Checked = False
                RadioButtonR.Checked = True
                com.Items.Clear()
                com.Items.AddRange(Output_TW)
                com.SelectedIndex = ThisConfig.ConfigList(1 + 4 * Item).IndataValue - 500

            Else
                RadioButtonL.Checked = True
                RadioButtonR.Checked = False
                com.Items.Clear()
                com.Items.AddRange(OutputAlarm_TW)
                com.SelectedIndex = ThisConfig.ConfigList(1 + 4 * Item).IndataValue
            End If

        Else
            If index >= 500 Then
                RadioButtonL.Checked = False
                RadioButtonR.Checked = True
                com.Items.Clear()
                com.Items.AddRange(Output_E)
                com.SelectedIndex = ThisConfig.ConfigList(1 + 4 * Item).IndataValue - 500

            Else
                RadioButtonL.Checked = True
                RadioButtonR.Checked = False
                com.Items.Clear()
                com.Items.AddRange(OutputAlarm_E)
                com.SelectedIndex = ThisConfig.ConfigList(1 + 4 * Item).IndataValue

            End If

        End If
    End Sub

    ''' <summary>
    ''' Fills every control on the page from ThisConfig and the string tables. Any exception,
    ''' including an out-of-range SelectedIndex, stops the load part way through, leaving the
    ''' remaining controls unchanged and showing a message box.
    ''' </summary>
    Private Sub ReadValue()
        Try

            ' Each pair reads one channel offset (0, 4 … 60) from BigConfig_5000 and from
            ' BigConfig_5500. The checkbox numbering does not follow the offsets, so a box cannot
            ' be matched to a channel by its name.
            CheckBox1.Checked = readLevel(ThisConfig, 0, Define_HPM6_PPU.BigConfig_5000, XQAdd)
            CheckBox2.Checked = readLevel(ThisConfig, 0, Define_HPM6_PPU.BigConfig_5500, XQAdd)
            CheckBox4.Checked = readLevel(ThisConfig, 4, Define_HPM6_PPU.BigConfig_5000, XQAdd)
            CheckBox3.Checked = readLevel(ThisConfig, 4, Define_HPM6_PPU.BigConfig_5500, XQAdd)
            CheckBox6.Checked = readLevel(ThisConfig, 8, Define_HPM6_PPU.BigConfig_5000, XQAdd)
            CheckBox5.Checked = readLevel(ThisConfig, 8, Define_HPM6_PPU.BigConfig_5500, XQAdd)
            CheckBox8.Checked = readLevel(ThisConfig, 12, Define_HPM6_PPU.BigConfig_5000, XQAdd)
            CheckBox7.Checked = readLevel(ThisConfig, 12, Define_HPM6_PPU.BigConfig_5500, XQAdd)
            CheckBox10.Checked = readLevel(ThisConfig, 16, Define_HPM6_PPU.BigConfig_5000, XQAdd)
            CheckBox9.Checked = readLevel(ThisConfig, 16, Define_HPM6_PPU.BigConfig_5500, XQAdd)
            CheckBox12.Checked = readLevel(ThisConfig, 20, Define_HPM6_PPU.BigConfig_5000, XQAdd)
            CheckBox11.Checked = readLevel(ThisConfig, 20, Define_HPM6_PPU.BigConfig_5500, XQAdd)
            CheckBox14.Checked = readLevel(ThisConfig, 24, Define_HPM6_PPU.BigConfig_5000, XQAdd)
            CheckBox13.Checked = readLevel(ThisConfig, 24, Define_HPM6_PPU.BigConfig_5500, XQAdd)
            CheckBox16.Checked = readLevel(ThisConfig, 28, Define_HPM6_PPU.BigConfig_5000, XQAdd)
            CheckBox15.Checked = readLevel(ThisConfig, 28, Define_HPM6_PPU.BigConfig_5500, XQAdd)

            CheckBox32.Checked = readLevel(ThisConfig, 32, Define_HPM6_PPU.BigConfig_5000, XQAdd)
            CheckBox30.Checked = readLevel(ThisConfig, 32, Define_HPM6_PPU.BigConfig_5500, XQAdd)
            CheckBox31.Checked = readLevel(ThisConfig, 36, Define_HPM6_PPU.BigConfig_5000, XQAdd)
            CheckBox29.Checked = readLevel(ThisConfig, 36, Define_HPM6_PPU.BigConfig_5500, XQAdd)
            CheckBox28.Checked = readLevel(ThisConfig, 40, Define_HPM6_PPU.BigConfig_5000, XQAdd)
            CheckBox27.Checked = readLevel(ThisConfig, 40, Define_HPM6_PPU.BigConfig_5500, XQAdd)
            CheckBox26.Checked = readLevel(ThisConfig, 44, Define_HPM6_PPU.BigConfig_5000, XQAdd)
            CheckBox25.Checked = readLevel(ThisConfig, 44, Define_HPM6_PPU.BigConfig_5500, XQAdd)
            CheckBox24.Checked = readLevel(ThisConfig, 48, Define_HPM6_PPU.BigConfig_5000, XQAdd)
            CheckBox23.Checked = readLevel(ThisConfig, 48, Define_HPM6_PPU.BigConfig_5500, XQAdd)
            CheckBox22.Checked = readLevel(ThisConfig, 52, Define_HPM6_PPU.BigConfig_5000, XQAdd)
            CheckBox21.Checked = readLevel(ThisConfig, 52, Define_HPM6_PPU.BigConfig_5500, XQAdd)
            CheckBox20.Checked = readLevel(ThisConfig, 56, Define_HPM6_PPU.BigConfig_5000, XQAdd)
            CheckBox19.Checked = readLevel(ThisConfig, 56, Define_HPM6_PPU.BigConfig_5500, XQAdd)
            CheckBox18.Checked = readLevel(ThisConfig, 60, Define_HPM6_PPU.BigConfig_5000, XQAdd)
            CheckBox17.Checked = readLevel(ThisConfig, 60, Define_HPM6_PPU.BigConfig_5500, XQAdd)

            ' Entry 4*n of each channel is used directly as the list position, with no 500 offset.
            ' The list must already hold at least that many items plus one, or the assignment
            ' throws.
            ComboBox1.SelectedIndex = ThisConfig.ConfigList(0).IndataValue
            ComboBox3.SelectedIndex = ThisConfig.ConfigList(4).IndataValue
            ComboBox5.SelectedIndex = ThisConfig.ConfigList(8).IndataValue
            ComboBox7.SelectedIndex = ThisConfig.ConfigList(12).IndataValue
            ComboBox9.SelectedIndex = ThisConfig.ConfigList(16).IndataValue
            ComboBox11.SelectedIndex = ThisConfig.ConfigList(20).IndataValue
            ComboBox111.SelectedIndex = ThisConfig.ConfigList(24).IndataValue
            ComboBox114.SelectedIndex = ThisConfig.ConfigList(28).IndataValue

            ComboBox21.SelectedIndex = ThisConfig.ConfigList(32).IndataValue
            ComboBox32.SelectedIndex = ThisConfig.ConfigList(36).IndataValue
            ComboBox27.SelectedIndex = ThisConfig.ConfigList(40).IndataValue
            ComboBox30.SelectedIndex = ThisConfig.ConfigList(44).IndataValue
            ComboBox29.SelectedIndex = ThisConfig.ConfigList(48).IndataValue
            ComboBox34.SelectedIndex = ThisConfig.ConfigList(52).IndataValue
            ComboBox26.SelectedIndex = ThisConfig.ConfigList(56).IndataValue
            ComboBox28.SelectedIndex = ThisConfig.ConfigList(60).IndataValue

            ' ByHand is turned off only from this point, so it is still in its previous state
            ' while the checkboxes and combo boxes above are being set.
            ByHand = False
            ' The arguments are the channel's combo box, the value of entry 4*n+1, the channel
            ' number n, and then the left and right radio buttons. The left one is checked for
            ' alarm values.
            getContent(ComboBox2, ThisConfig.ConfigList(1).IndataValue, 0, RadioButton1, RadioButton2)
            getContent(ComboBox4, ThisConfig.ConfigList(5).IndataValue, 1, RadioButton4, RadioButton3)
            getContent(ComboBox6, ThisConfig.ConfigList(9).IndataValue, 2, RadioButton6, RadioButton5)
            getContent(ComboBox8, ThisConfig.ConfigList(13).IndataValue, 3, RadioButton8, RadioButton7)
            getContent(ComboBox10, ThisConfig.ConfigList(17).IndataValue, 4, RadioButton10, RadioButton9)
            getContent(ComboBox12, ThisConfig.ConfigList(21).IndataValue, 5, RadioButton12, RadioButton11)
            getContent(ComboBox112, ThisConfig.ConfigList(25).IndataValue, 6, RadioButton14, RadioButton13)
            getContent(ComboBox115, ThisConfig.ConfigList(29).IndataValue, 7, RadioButton16, RadioButton15)

            getContent(ComboBox22, ThisConfig.ConfigList(33).IndataValue, 8, RadioButton18, RadioButton17)
            getContent(ComboBox36, ThisConfig.ConfigList(37).IndataValue, 9, RadioButton20, RadioButton19)
            getContent(ComboBox25, ThisConfig.ConfigList(41).IndataValue, 10, RadioButton22, RadioButton21)
            getContent(ComboBox35, ThisConfig.ConfigList(45).IndataValue, 11, RadioButton24, RadioButton23)
            getContent(ComboBox24, ThisConfig.ConfigList(49).IndataValue, 12, RadioButton26, RadioButton25)
            getContent(ComboBox31, ThisConfig.ConfigList(53).IndataValue, 13, RadioButton28, RadioButton27)
            getContent(ComboBox23, ThisConfig.ConfigList(57).IndataValue, 14, RadioButton30, RadioButton29)
            getContent(ComboBox33, ThisConfig.ConfigList(61).IndataValue, 15, RadioButton32, RadioButton31)

            ' Sets where the name block for the sixteen channels starts. A DIN16Num of 1 selects
            ' the second block, and 0 or any other value keeps the first.
            Dim titleNumber As Config_Strings = Config_Strings.DOUT16_1输出口1
            If Define_HPM6_PPU.DIN16Num = 0 Then
                titleNumber = Config_Strings.DOUT16_1输出口1    '第一块扩展卡作为输出 
            ElseIf Define_HPM6_PPU.DIN16Num = 1 Then
                titleNumber = Config_Strings.DOUT16_2输出口1    '第二块扩展卡作为输出
            End If

            ' Each name is a fixed 15-character field, and channel k starts at (titleNumber + k) *
            ' 15. For example, if titleNumber were 10, cboStr_3 (k = 2) would read 15 characters
            ' starting at offset 180.
            cboStr_1.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_10000, titleNumber * 15, 15, False)
            cboStr_2.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_10000, (titleNumber + 1) * 15, 15, False)
            cboStr_3.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_10000, (titleNumber + 2) * 15, 15, False)
            cboStr_4.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_10000, (titleNumber + 3) * 15, 15, False)
            cboStr_5.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_10000, (titleNumber + 4) * 15, 15, False)
            cboStr_6.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_10000, (titleNumber + 5) * 15, 15, False)
            cboStr_7.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_10000, (titleNumber + 6) * 15, 15, False)
            cboStr_8.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_10000, (titleNumber + 7) * 15, 15, False)
            cboStr_9.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_10000, (titleNumber + 8) * 15, 15, False)
            cboStr_10.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_10000, (titleNumber + 9) * 15, 15, False)
            cboStr_11.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_10000, (titleNumber + 10) * 15, 15, False)
            cboStr_12.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_10000, (titleNumber + 11) * 15, 15, False)
            cboStr_13.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_10000, (titleNumber + 12) * 15, 15, False)
            cboStr_14.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_10000, (titleNumber + 13) * 15, 15, False)
            cboStr_15.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_10000, (titleNumber + 14) * 15, 15, False)
            cboStr_16.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_10000, (titleNumber + 15) * 15, 15, False)

            ' The second set of names uses the same offsets as the first, but reads them from
            ' BigConfig_20000.
            ComboBox13.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_20000, titleNumber * 15, 15, False)
            ComboBox14.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_20000, (titleNumber + 1) * 15, 15, False)
            ComboBox15.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_20000, (titleNumber + 2) * 15, 15, False)
            ComboBox16.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_20000, (titleNumber + 3) * 15, 15, False)
            ComboBox17.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_20000, (titleNumber + 4) * 15, 15, False)
            ComboBox18.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_20000, (titleNumber + 5) * 15, 15, False)
            ComboBox19.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_20000, (titleNumber + 6) * 15, 15, False)
            ComboBox20.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_20000, (titleNumber + 7) * 15, 15, False)
            ComboBox37.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_20000, (titleNumber + 8) * 15, 15, False)
            ComboBox38.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_20000, (titleNumber + 9) * 15, 15, False)
            ComboBox39.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_20000, (titleNumber + 10) * 15, 15, False)
            ComboBox40.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_20000, (titleNumber + 11) * 15, 15, False)
            ComboBox41.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_20000, (titleNumber + 12) * 15, 15, False)
            ComboBox42.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_20000, (titleNumber + 13) * 15, 15, False)
            ComboBox43.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_20000, (titleNumber + 14) * 15, 15, False)
            ComboBox44.Text = stringFromConfig(Define_HPM6_PPU.BigConfig_20000, (titleNumber + 15) * 15, 15, False)

            '为空的话，就给出默写英文提示
            For Each cb As ComboBox In combs1
                ' A name that is empty or only blanks is replaced with grey hint text, and a real
                ' name is shown in black. This lets the colour tell the two apart when the values
                ' are written back.
                If Len(Trim(cb.Text)) = 0 Then
                    cb.Text = Info1(info_Text.输出口备注显示字符串)
                    cb.ForeColor = Color.FromArgb(124, 124, 124)
                Else
                    cb.ForeColor = Color.Black
                End If
            Next
            ' The second set of combo boxes uses a fixed entry of info_Text_E as its hint text,
            ' whatever the current language.
            For Each cb As ComboBox In combs2
                If Len(Trim(cb.Text)) = 0 Then
                    cb.Text = info_Text_E(56)
                    cb.ForeColor = Color.FromArgb(124, 124, 124)
                Else
                    cb.ForeColor = Color.Black
                End If
            Next
            ' ByHand is set back to True only after every control has been filled.
            ByHand = True
        Catch ex As Exception
            ByHand = True
            ' The reload ends here: under Mono, closing the box enables the page again,
            ' which would read and fail again without end.
            ReadValueFlag = False
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Reverses getContent for channel Item. The left button stores the list position unchanged,
    ''' and the right button stores it plus 500. For example, output position 7 is saved as 507, and
    ''' getContent later reads 507 back as the right button with position 7. A SelectedIndex of -1
    ''' (nothing selected) would be stored as -1 or 499.
    ''' </summary>
    Public Sub setContent(ByVal com As ComboBox, ByVal Item As UShort, ByVal RadioButtonL As RadioButton, ByVal RadioButtonR As RadioButton)
        If RadioButtonL.Checked Then
            ThisConfig.ConfigList(1 + 4 * Item).IndataValue = com.SelectedIndex
        Else
            ThisConfig.ConfigList(1 + 4 * Item).IndataValue = com.SelectedIndex + 500
        End If
    End Sub


End Class
