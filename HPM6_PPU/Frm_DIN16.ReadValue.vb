' Fills this DIN16 input page from the loaded configuration. The page has eight inputs, and each
' input is described by six consecutive ConfigList entries inside a 48-entry block chosen by Num.
' ReadValue copies that block into check boxes, track bars and combo boxes. It then reads the
' inputs' names from two string tables, starting at a base picked by Define_HPM6_PPU.DIN16Num, and
' greys out names that are empty. Last, it copies the input selections it just loaded into the
' shared Define_HPM6_PPU.selectindex array, and any exception ends the load through the Catch.
Partial Public Class Frm_DIN16
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar8 As UserControl.MyTrackBar
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar7 As UserControl.MyTrackBar
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar6 As UserControl.MyTrackBar
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar5 As UserControl.MyTrackBar
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar4 As UserControl.MyTrackBar
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar3 As UserControl.MyTrackBar
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar2 As UserControl.MyTrackBar
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar1 As UserControl.MyTrackBar

    ''' <summary>
    ''' Set to True just before the track bars and combo boxes are assigned and back to False after
    ''' the selectindex copy, so any handlers raised by those assignments run while it is True.
    ''' </summary>
    Dim read As Boolean

    ''' <summary>
    ''' Input n (1 to 8) owns entries (n-1)*6 + Num*48 plus an offset: 0 input choice, 1 Av choice,
    ''' 2 range, 3 action, 4 track bar value, 5 enable flags. For example, with Num = 1 the third
    ''' track bar reads entry 12 + 4 + 48 = 64.
    ''' </summary>
    Private Sub ReadValue()
        Try

            ' Holds the eight input-choice combos in input order, so the final loop can reach
            ' input n as cbs(n-1).
            Dim cbs As ComboBox() = {cboInput_1, cboInput_2, cboInput_3, cboInput_4, cboInput_5, cboInput_6, cboInput_7, cboInput_8}

            '1
            CheckBox21.Checked = readLevel(ThisConfig, 0 + Num * 48, BigConfig_5000, XQAdd)
            ' Both boxes of a pair pass the same offset-0 entry to readLevel, once with
            ' BigConfig_5000 and once with BigConfig_5500. Input 1 puts the 5000 result in the
            ' lower-numbered box (CheckBox21), but inputs 2 to 8 put it in the higher-numbered one
            ' (CheckBox24, 26 and so on).
            CheckBox22.Checked = readLevel(ThisConfig, 0 + Num * 48, BigConfig_5500, XQAdd)
            '2
            CheckBox24.Checked = readLevel(ThisConfig, 6 + Num * 48, BigConfig_5000, XQAdd)
            CheckBox23.Checked = readLevel(ThisConfig, 6 + Num * 48, BigConfig_5500, XQAdd)
            '3
            CheckBox26.Checked = readLevel(ThisConfig, 12 + Num * 48, BigConfig_5000, XQAdd)
            CheckBox25.Checked = readLevel(ThisConfig, 12 + Num * 48, BigConfig_5500, XQAdd)
            '4
            CheckBox28.Checked = readLevel(ThisConfig, 18 + Num * 48, BigConfig_5000, XQAdd)
            CheckBox27.Checked = readLevel(ThisConfig, 18 + Num * 48, BigConfig_5500, XQAdd)
            '5
            CheckBox30.Checked = readLevel(ThisConfig, 24 + Num * 48, BigConfig_5000, XQAdd)
            CheckBox29.Checked = readLevel(ThisConfig, 24 + Num * 48, BigConfig_5500, XQAdd)
            '6
            CheckBox32.Checked = readLevel(ThisConfig, 30 + Num * 48, BigConfig_5000, XQAdd)
            CheckBox31.Checked = readLevel(ThisConfig, 30 + Num * 48, BigConfig_5500, XQAdd)
            '7
            CheckBox34.Checked = readLevel(ThisConfig, 36 + Num * 48, BigConfig_5000, XQAdd)
            CheckBox33.Checked = readLevel(ThisConfig, 36 + Num * 48, BigConfig_5500, XQAdd)
            '8
            CheckBox36.Checked = readLevel(ThisConfig, 42 + Num * 48, BigConfig_5000, XQAdd)
            ' Base 42 is the last six-entry group of the 48-entry block; one more group would run
            ' into the next Num's block.
            CheckBox35.Checked = readLevel(ThisConfig, 42 + Num * 48, BigConfig_5500, XQAdd)

            read = True
            ' Each track bar takes offset 4 of its input's group, so the indexes step by 6 from 4
            ' to 46.
            TrackBar1.Value = ThisConfig.ConfigList(4 + Num * 48).IndataValue
            TrackBar2.Value = ThisConfig.ConfigList(10 + Num * 48).IndataValue
            TrackBar3.Value = ThisConfig.ConfigList(16 + Num * 48).IndataValue
            TrackBar4.Value = ThisConfig.ConfigList(22 + Num * 48).IndataValue
            TrackBar5.Value = ThisConfig.ConfigList(28 + Num * 48).IndataValue
            TrackBar6.Value = ThisConfig.ConfigList(34 + Num * 48).IndataValue
            TrackBar7.Value = ThisConfig.ConfigList(40 + Num * 48).IndataValue
            TrackBar8.Value = ThisConfig.ConfigList(46 + Num * 48).IndataValue
            ' ComboBox.SelectedIndex throws ArgumentOutOfRangeException for a value below -1 or
            ' not below the item count. A stored value outside a list therefore ends the load in
            ' the Catch, and every control after it keeps its old content.
            cboInput_1.SelectedIndex = ThisConfig.ConfigList(0 + Num * 48).IndataValue
            cboInput_2.SelectedIndex = ThisConfig.ConfigList(6 + Num * 48).IndataValue
            cboInput_3.SelectedIndex = ThisConfig.ConfigList(12 + Num * 48).IndataValue
            cboInput_4.SelectedIndex = ThisConfig.ConfigList(18 + Num * 48).IndataValue
            cboInput_5.SelectedIndex = ThisConfig.ConfigList(24 + Num * 48).IndataValue
            cboInput_6.SelectedIndex = ThisConfig.ConfigList(30 + Num * 48).IndataValue
            cboInput_7.SelectedIndex = ThisConfig.ConfigList(36 + Num * 48).IndataValue
            cboInput_8.SelectedIndex = ThisConfig.ConfigList(42 + Num * 48).IndataValue
            ' The Av choice is offset 1 of each group (1, 7, ... 43).
            cboInputAv_1.SelectedIndex = ThisConfig.ConfigList(1 + Num * 48).IndataValue
            cboInputAv_2.SelectedIndex = ThisConfig.ConfigList(7 + Num * 48).IndataValue
            cboInputAv_3.SelectedIndex = ThisConfig.ConfigList(13 + Num * 48).IndataValue
            cboInputAv_4.SelectedIndex = ThisConfig.ConfigList(19 + Num * 48).IndataValue
            cboInputAv_5.SelectedIndex = ThisConfig.ConfigList(25 + Num * 48).IndataValue
            cboInputAv_6.SelectedIndex = ThisConfig.ConfigList(31 + Num * 48).IndataValue
            cboInputAv_7.SelectedIndex = ThisConfig.ConfigList(37 + Num * 48).IndataValue
            cboInputAv_8.SelectedIndex = ThisConfig.ConfigList(43 + Num * 48).IndataValue
            ' The action is offset 3 of each group (3, 9, ... 45).
            cboAction_1.SelectedIndex = ThisConfig.ConfigList(3 + Num * 48).IndataValue
            cboAction_2.SelectedIndex = ThisConfig.ConfigList(9 + Num * 48).IndataValue
            cboAction_3.SelectedIndex = ThisConfig.ConfigList(15 + Num * 48).IndataValue
            cboAction_4.SelectedIndex = ThisConfig.ConfigList(21 + Num * 48).IndataValue
            cboAction_5.SelectedIndex = ThisConfig.ConfigList(27 + Num * 48).IndataValue
            cboAction_6.SelectedIndex = ThisConfig.ConfigList(33 + Num * 48).IndataValue
            cboAction_7.SelectedIndex = ThisConfig.ConfigList(39 + Num * 48).IndataValue
            cboAction_8.SelectedIndex = ThisConfig.ConfigList(45 + Num * 48).IndataValue
            ' The range choice is offset 2 of each group (2, 8, ... 44).
            cboInputRanage_1.SelectedIndex = ThisConfig.ConfigList(2 + Num * 48).IndataValue
            cboInputRanage_2.SelectedIndex = ThisConfig.ConfigList(8 + Num * 48).IndataValue
            cboInputRanage_3.SelectedIndex = ThisConfig.ConfigList(14 + Num * 48).IndataValue
            cboInputRanage_4.SelectedIndex = ThisConfig.ConfigList(20 + Num * 48).IndataValue
            cboInputRanage_5.SelectedIndex = ThisConfig.ConfigList(26 + Num * 48).IndataValue
            cboInputRanage_6.SelectedIndex = ThisConfig.ConfigList(32 + Num * 48).IndataValue
            cboInputRanage_7.SelectedIndex = ThisConfig.ConfigList(38 + Num * 48).IndataValue
            cboInputRanage_8.SelectedIndex = ThisConfig.ConfigList(44 + Num * 48).IndataValue
            ' Both flags of an input come from the one offset-5 entry, decoded by getEnableInfo
            ' with selector 1 or 2. As with the readLevel pairs, input 1 puts selector 1 in the
            ' lower-numbered box, while the other inputs put it in the higher-numbered one
            ' (CheckBox4, 6, 8 ...).
            CheckBox1.Checked = getEnableInfo(ThisConfig.ConfigList(5 + Num * 48).IndataValue, 1)
            CheckBox2.Checked = getEnableInfo(ThisConfig.ConfigList(5 + Num * 48).IndataValue, 2)
            CheckBox4.Checked = getEnableInfo(ThisConfig.ConfigList(11 + Num * 48).IndataValue, 1)
            CheckBox3.Checked = getEnableInfo(ThisConfig.ConfigList(11 + Num * 48).IndataValue, 2)
            CheckBox6.Checked = getEnableInfo(ThisConfig.ConfigList(17 + Num * 48).IndataValue, 1)
            CheckBox5.Checked = getEnableInfo(ThisConfig.ConfigList(17 + Num * 48).IndataValue, 2)
            CheckBox8.Checked = getEnableInfo(ThisConfig.ConfigList(23 + Num * 48).IndataValue, 1)
            CheckBox7.Checked = getEnableInfo(ThisConfig.ConfigList(23 + Num * 48).IndataValue, 2)
            CheckBox10.Checked = getEnableInfo(ThisConfig.ConfigList(29 + Num * 48).IndataValue, 1)
            CheckBox9.Checked = getEnableInfo(ThisConfig.ConfigList(29 + Num * 48).IndataValue, 2)
            CheckBox12.Checked = getEnableInfo(ThisConfig.ConfigList(35 + Num * 48).IndataValue, 1)
            CheckBox11.Checked = getEnableInfo(ThisConfig.ConfigList(35 + Num * 48).IndataValue, 2)
            CheckBox14.Checked = getEnableInfo(ThisConfig.ConfigList(41 + Num * 48).IndataValue, 1)
            CheckBox13.Checked = getEnableInfo(ThisConfig.ConfigList(41 + Num * 48).IndataValue, 2)
            CheckBox16.Checked = getEnableInfo(ThisConfig.ConfigList(47 + Num * 48).IndataValue, 1)
            CheckBox15.Checked = getEnableInfo(ThisConfig.ConfigList(47 + Num * 48).IndataValue, 2)

            ' Starts at the first DIN16 board's input-1 slot. A DIN16Num other than 0 to 3 matches
            ' no branch below and keeps this default.
            Dim Map As Config_Strings = Config_Strings.DIN16_1输入口1
            If Define_HPM6_PPU.DIN16Num = 0 Then
                Map = Config_Strings.DIN16_1输入口1
            ElseIf Define_HPM6_PPU.DIN16Num = 1 Then
                Map = Config_Strings.DIN16_1输入口9
            ElseIf Define_HPM6_PPU.DIN16Num = 2 Then
                Map = Config_Strings.DIN16_2输入口1
            ElseIf Define_HPM6_PPU.DIN16Num = 3 Then
                Map = Config_Strings.DIN16_2输入口9
            End If
            ' Names are stored back to back, 15 bytes each, so box k reads the slot starting at
            ' (Map+k-1)*15; cboStr_3, for example, starts right where cboStr_2's 15 bytes end.
            cboStr_1.Text = stringFromConfig(BigConfig_10000, Map * 15, 15, False)
            cboStr_2.Text = stringFromConfig(BigConfig_10000, (Map + 1) * 15, 15, False)
            cboStr_3.Text = stringFromConfig(BigConfig_10000, (Map + 2) * 15, 15, False)
            cboStr_4.Text = stringFromConfig(BigConfig_10000, (Map + 3) * 15, 15, False)
            cboStr_5.Text = stringFromConfig(BigConfig_10000, (Map + 4) * 15, 15, False)
            cboStr_6.Text = stringFromConfig(BigConfig_10000, (Map + 5) * 15, 15, False)
            cboStr_7.Text = stringFromConfig(BigConfig_10000, (Map + 6) * 15, 15, False)
            cboStr_8.Text = stringFromConfig(BigConfig_10000, (Map + 7) * 15, 15, False)

            ' Reads a second name table, BigConfig_20000, with the same slot offsets, so ComboBox
            ' k and cboStr_k describe the same input.
            ComboBox1.Text = stringFromConfig(BigConfig_20000, Map * 15, 15, False)
            ComboBox2.Text = stringFromConfig(BigConfig_20000, (Map + 1) * 15, 15, False)
            ComboBox3.Text = stringFromConfig(BigConfig_20000, (Map + 2) * 15, 15, False)
            ComboBox4.Text = stringFromConfig(BigConfig_20000, (Map + 3) * 15, 15, False)
            ComboBox5.Text = stringFromConfig(BigConfig_20000, (Map + 4) * 15, 15, False)
            ComboBox6.Text = stringFromConfig(BigConfig_20000, (Map + 5) * 15, 15, False)
            ComboBox7.Text = stringFromConfig(BigConfig_20000, (Map + 6) * 15, 15, False)
            ComboBox8.Text = stringFromConfig(BigConfig_20000, (Map + 7) * 15, 15, False)

            ' Loop counter for the copy into selectindex below.
            Dim seleted As Integer
            For Each item In combs1
                ' Text is trimmed before it is measured, so a name of spaces only also counts as
                ' empty. Such a name shows the Info1 placeholder in grey 124,124,124. A real name
                ' is set to black, which also resets a box still grey from an earlier placeholder.
                If Len(Trim(item.Text)) = 0 Then
                    item.Text = Info1(info_Text.输入显示内容)
                    item.ForeColor = Color.FromArgb(124, 124, 124)
                Else
                    item.ForeColor = Color.Black
                End If

            Next
            For Each item In combs2
                If Len(Trim(item.Text)) = 0 Then
                    ' Same placeholder rule for the second set of boxes, using the text at
                    ' info_Text_E(47).
                    item.Text = info_Text_E(47)
                    item.ForeColor = Color.FromArgb(124, 124, 124)
                Else
                    item.ForeColor = Color.Black
                End If

            Next

            ' Writes slot 20 + 8*DIN16Num + seleted, so the four DIN16Num values use slots 20 to
            ' 51 without overlap. For example, DIN16Num 2 with seleted 5 writes slot 41. The loop
            ' runs after the combos are set, so it copies the values just loaded. A DIN16Num
            ' outside 0 to 3 writes nothing.
            For seleted = 0 To 7
                If Define_HPM6_PPU.DIN16Num = 0 Then
                    Define_HPM6_PPU.selectindex(seleted + 20) = cbs(seleted).SelectedIndex
                ElseIf Define_HPM6_PPU.DIN16Num = 1 Then
                    Define_HPM6_PPU.selectindex(seleted + 20 + 8) = cbs(seleted).SelectedIndex
                ElseIf Define_HPM6_PPU.DIN16Num = 2 Then
                    Define_HPM6_PPU.selectindex(seleted + 20 + 8 + 8) = cbs(seleted).SelectedIndex
                ElseIf Define_HPM6_PPU.DIN16Num = 3 Then
                    Define_HPM6_PPU.selectindex(seleted + 20 + 8 + 8 + 8) = cbs(seleted).SelectedIndex
                End If
            Next
            ' Only reached when every step above has succeeded.
            read = False

        Catch ex As Exception
            ' The message shows only the form title. The exception text is not displayed.
            ' The reload ends here: under Mono, closing the box enables the page again,
            ' which would read and fail again without end.
            ReadValueFlag = False
            MsgBox(Me.Text & " - ReadValue() Error!", vbInformation, "提示")
        End Try
    End Sub

End Class
