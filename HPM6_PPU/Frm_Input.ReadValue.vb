' Loads one group of ten input channels from in-memory configuration blocks into the form's
' controls. BigConfig_1800 holds six consecutive entries per channel, shifted by PYindex. These
' entries feed four rows of combo boxes, a track bar and two enable check boxes per channel.
' readLevel pairs each channel's first entry with BigConfig_5000 and BigConfig_5500 to fill two
' more check boxes. Text comes from BigConfig_10000 and BigConfig_20000 as fixed 15-wide fields,
' in a block of ten chosen by DIN16Num; the shared read flag stays True over most assignments, and
' the final input selections are cached in selectindex.
Imports System.Windows.Forms
Partial Class Frm_Input
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 把输入配置读出到主界面
    ''' </summary>
    Private Sub ReadValue()
        ' Fills every input-channel control from the stored configuration. Any exception skips the
        ' rest of the method and shows an Information box (style 64), so controls after the
        ' failing line keep their previous values; read is still reset to False.
        Try
            ' Holds the ten input-selection boxes in channel order so the loop at the end can copy
            ' their SelectedIndex values by position into selectindex.
            Dim combs() As ComboBox = {cboInput_1, cboInput_2, cboInput_3, cboInput_4, cboInput_5, cboInput_6, cboInput_7, cboInput_8, cboInput_9, cboInput_10}

            ' Channel k (0 to 9) starts at ConfigList entry 6*k + PYindex, so channel 1 starts at
            ' PYindex and channel 10 at 54 + PYindex. Each pair below reads that same starting
            ' entry against BigConfig_5000 and then BigConfig_5500, always with 54 as the last
            ' argument; from the second pair on, the higher-numbered check box takes the 5000
            ' block.
            CheckBox21.Checked = readLevel(BigConfig_1800, 0 + PYindex, BigConfig_5000, 54)
            CheckBox22.Checked = readLevel(BigConfig_1800, 0 + PYindex, BigConfig_5500, 54)

            CheckBox24.Checked = readLevel(BigConfig_1800, 6 + PYindex, BigConfig_5000, 54)
            CheckBox23.Checked = readLevel(BigConfig_1800, 6 + PYindex, BigConfig_5500, 54)

            CheckBox26.Checked = readLevel(BigConfig_1800, 12 + PYindex, BigConfig_5000, 54)
            CheckBox25.Checked = readLevel(BigConfig_1800, 12 + PYindex, BigConfig_5500, 54)

            CheckBox28.Checked = readLevel(BigConfig_1800, 18 + PYindex, BigConfig_5000, 54)
            CheckBox27.Checked = readLevel(BigConfig_1800, 18 + PYindex, BigConfig_5500, 54)

            CheckBox30.Checked = readLevel(BigConfig_1800, 24 + PYindex, BigConfig_5000, 54)
            CheckBox29.Checked = readLevel(BigConfig_1800, 24 + PYindex, BigConfig_5500, 54)

            CheckBox32.Checked = readLevel(BigConfig_1800, 30 + PYindex, BigConfig_5000, 54)
            CheckBox31.Checked = readLevel(BigConfig_1800, 30 + PYindex, BigConfig_5500, 54)

            CheckBox34.Checked = readLevel(BigConfig_1800, 36 + PYindex, BigConfig_5000, 54)
            CheckBox33.Checked = readLevel(BigConfig_1800, 36 + PYindex, BigConfig_5500, 54)

            CheckBox36.Checked = readLevel(BigConfig_1800, 42 + PYindex, BigConfig_5000, 54)
            CheckBox35.Checked = readLevel(BigConfig_1800, 42 + PYindex, BigConfig_5500, 54)

            CheckBox38.Checked = readLevel(BigConfig_1800, 48 + PYindex, BigConfig_5000, 54)
            CheckBox37.Checked = readLevel(BigConfig_1800, 48 + PYindex, BigConfig_5500, 54)

            CheckBox40.Checked = readLevel(BigConfig_1800, 54 + PYindex, BigConfig_5000, 54)
            CheckBox39.Checked = readLevel(BigConfig_1800, 54 + PYindex, BigConfig_5500, 54)

            ' Set only after the level check boxes are loaded, and kept True through the track
            ' bar, combo box and text assignments. It is cleared at the end of the Try, or in the
            ' Catch on failure.
            read = True

            ' Offset 4 of each channel's six entries gives the track bar position, e.g. channel 2
            ' reads 10 + PYindex. TrackBar.Value raises ArgumentOutOfRangeException for a value
            ' outside Minimum..Maximum, which jumps to the Catch and leaves every later control
            ' unloaded.
            TrackBar1.Value = BigConfig_1800.ConfigList(4 + PYindex).IndataValue
            TrackBar2.Value = BigConfig_1800.ConfigList(10 + PYindex).IndataValue
            TrackBar3.Value = BigConfig_1800.ConfigList(16 + PYindex).IndataValue
            TrackBar4.Value = BigConfig_1800.ConfigList(22 + PYindex).IndataValue
            TrackBar5.Value = BigConfig_1800.ConfigList(28 + PYindex).IndataValue
            TrackBar6.Value = BigConfig_1800.ConfigList(34 + PYindex).IndataValue
            TrackBar7.Value = BigConfig_1800.ConfigList(40 + PYindex).IndataValue
            TrackBar8.Value = BigConfig_1800.ConfigList(46 + PYindex).IndataValue
            TrackBar9.Value = BigConfig_1800.ConfigList(52 + PYindex).IndataValue
            TrackBar10.Value = BigConfig_1800.ConfigList(58 + PYindex).IndataValue

            ' Offset 0 selects the input; with PYindex 0, channel 4 reads entry 18. SelectedIndex
            ' accepts -1 (no selection) up to Items.Count - 1, and any other stored value throws
            ' into the Catch.
            cboInput_1.SelectedIndex = BigConfig_1800.ConfigList(0 + PYindex).IndataValue
            cboInput_2.SelectedIndex = BigConfig_1800.ConfigList(6 + PYindex).IndataValue
            cboInput_3.SelectedIndex = BigConfig_1800.ConfigList(12 + PYindex).IndataValue
            cboInput_4.SelectedIndex = BigConfig_1800.ConfigList(18 + PYindex).IndataValue
            cboInput_5.SelectedIndex = BigConfig_1800.ConfigList(24 + PYindex).IndataValue
            cboInput_6.SelectedIndex = BigConfig_1800.ConfigList(30 + PYindex).IndataValue
            cboInput_7.SelectedIndex = BigConfig_1800.ConfigList(36 + PYindex).IndataValue
            cboInput_8.SelectedIndex = BigConfig_1800.ConfigList(42 + PYindex).IndataValue
            cboInput_9.SelectedIndex = BigConfig_1800.ConfigList(48 + PYindex).IndataValue
            cboInput_10.SelectedIndex = BigConfig_1800.ConfigList(54 + PYindex).IndataValue

            ' Offset 1 of each channel, e.g. channel 3 reads 13 + PYindex.
            cboInputAv_1.SelectedIndex = BigConfig_1800.ConfigList(1 + PYindex).IndataValue
            cboInputAv_2.SelectedIndex = BigConfig_1800.ConfigList(7 + PYindex).IndataValue
            cboInputAv_3.SelectedIndex = BigConfig_1800.ConfigList(13 + PYindex).IndataValue
            cboInputAv_4.SelectedIndex = BigConfig_1800.ConfigList(19 + PYindex).IndataValue
            cboInputAv_5.SelectedIndex = BigConfig_1800.ConfigList(25 + PYindex).IndataValue
            cboInputAv_6.SelectedIndex = BigConfig_1800.ConfigList(31 + PYindex).IndataValue
            cboInputAv_7.SelectedIndex = BigConfig_1800.ConfigList(37 + PYindex).IndataValue
            cboInputAv_8.SelectedIndex = BigConfig_1800.ConfigList(43 + PYindex).IndataValue
            cboInputAv_9.SelectedIndex = BigConfig_1800.ConfigList(49 + PYindex).IndataValue
            cboInputAv_10.SelectedIndex = BigConfig_1800.ConfigList(55 + PYindex).IndataValue

            ' Offset 3 is loaded before offset 2. The order only matters for which controls are
            ' already filled when an exception stops the load.
            cboAction_1.SelectedIndex = BigConfig_1800.ConfigList(3 + PYindex).IndataValue
            cboAction_2.SelectedIndex = BigConfig_1800.ConfigList(9 + PYindex).IndataValue
            cboAction_3.SelectedIndex = BigConfig_1800.ConfigList(15 + PYindex).IndataValue
            cboAction_4.SelectedIndex = BigConfig_1800.ConfigList(21 + PYindex).IndataValue
            cboAction_5.SelectedIndex = BigConfig_1800.ConfigList(27 + PYindex).IndataValue
            cboAction_6.SelectedIndex = BigConfig_1800.ConfigList(33 + PYindex).IndataValue
            cboAction_7.SelectedIndex = BigConfig_1800.ConfigList(39 + PYindex).IndataValue
            cboAction_8.SelectedIndex = BigConfig_1800.ConfigList(45 + PYindex).IndataValue
            cboAction_9.SelectedIndex = BigConfig_1800.ConfigList(51 + PYindex).IndataValue
            cboAction_10.SelectedIndex = BigConfig_1800.ConfigList(57 + PYindex).IndataValue

            ' Offset 2 of each channel, e.g. channel 3 reads 14 + PYindex.
            cboInputRanage_1.SelectedIndex = BigConfig_1800.ConfigList(2 + PYindex).IndataValue
            cboInputRanage_2.SelectedIndex = BigConfig_1800.ConfigList(8 + PYindex).IndataValue
            cboInputRanage_3.SelectedIndex = BigConfig_1800.ConfigList(14 + PYindex).IndataValue
            cboInputRanage_4.SelectedIndex = BigConfig_1800.ConfigList(20 + PYindex).IndataValue
            cboInputRanage_5.SelectedIndex = BigConfig_1800.ConfigList(26 + PYindex).IndataValue
            cboInputRanage_6.SelectedIndex = BigConfig_1800.ConfigList(32 + PYindex).IndataValue
            cboInputRanage_7.SelectedIndex = BigConfig_1800.ConfigList(38 + PYindex).IndataValue
            cboInputRanage_8.SelectedIndex = BigConfig_1800.ConfigList(44 + PYindex).IndataValue
            cboInputRanage_9.SelectedIndex = BigConfig_1800.ConfigList(50 + PYindex).IndataValue
            cboInputRanage_10.SelectedIndex = BigConfig_1800.ConfigList(56 + PYindex).IndataValue

            ' Offset 5 is one entry decoded twice by getEnableInfo, with selectors 1 and 2, to
            ' fill the channel's two check boxes. From the second channel on, the higher-numbered
            ' box takes selector 1, as with the level pairs.
            CheckBox1.Checked = getEnableInfo(BigConfig_1800.ConfigList(5 + PYindex).IndataValue, 1)
            CheckBox2.Checked = getEnableInfo(BigConfig_1800.ConfigList(5 + PYindex).IndataValue, 2)

            CheckBox4.Checked = getEnableInfo(BigConfig_1800.ConfigList(11 + PYindex).IndataValue, 1)
            CheckBox3.Checked = getEnableInfo(BigConfig_1800.ConfigList(11 + PYindex).IndataValue, 2)

            CheckBox6.Checked = getEnableInfo(BigConfig_1800.ConfigList(17 + PYindex).IndataValue, 1)
            CheckBox5.Checked = getEnableInfo(BigConfig_1800.ConfigList(17 + PYindex).IndataValue, 2)

            CheckBox8.Checked = getEnableInfo(BigConfig_1800.ConfigList(23 + PYindex).IndataValue, 1)
            CheckBox7.Checked = getEnableInfo(BigConfig_1800.ConfigList(23 + PYindex).IndataValue, 2)

            CheckBox10.Checked = getEnableInfo(BigConfig_1800.ConfigList(29 + PYindex).IndataValue, 1)
            CheckBox9.Checked = getEnableInfo(BigConfig_1800.ConfigList(29 + PYindex).IndataValue, 2)

            CheckBox12.Checked = getEnableInfo(BigConfig_1800.ConfigList(35 + PYindex).IndataValue, 1)
            CheckBox11.Checked = getEnableInfo(BigConfig_1800.ConfigList(35 + PYindex).IndataValue, 2)

            CheckBox14.Checked = getEnableInfo(BigConfig_1800.ConfigList(41 + PYindex).IndataValue, 1)
            CheckBox13.Checked = getEnableInfo(BigConfig_1800.ConfigList(41 + PYindex).IndataValue, 2)

            CheckBox16.Checked = getEnableInfo(BigConfig_1800.ConfigList(47 + PYindex).IndataValue, 1)
            CheckBox15.Checked = getEnableInfo(BigConfig_1800.ConfigList(47 + PYindex).IndataValue, 2)

            CheckBox18.Checked = getEnableInfo(BigConfig_1800.ConfigList(53 + PYindex).IndataValue, 1)
            CheckBox17.Checked = getEnableInfo(BigConfig_1800.ConfigList(53 + PYindex).IndataValue, 2)

            CheckBox20.Checked = getEnableInfo(BigConfig_1800.ConfigList(59 + PYindex).IndataValue, 1)
            CheckBox19.Checked = getEnableInfo(BigConfig_1800.ConfigList(59 + PYindex).IndataValue, 2)

            With BigConfig_10000
                ' Each text is a 15-wide field, and DIN16Num picks a block of ten fields, so field
                ' k starts at (k + DIN16Num*10)*15. For DIN16Num = 1 and the fourth box (k = 3)
                ' that is (3 + 10)*15 = 195; with DIN16Num = 0 the ten fields span offsets 0 to
                ' 149.
                cboStr_1.Text = stringFromConfig(BigConfig_10000, ((0 + DIN16Num * 10)) * 15, 15, False)
                cboStr_2.Text = stringFromConfig(BigConfig_10000, ((1 + DIN16Num * 10)) * 15, 15, False)

                cboStr_3.Text = stringFromConfig(BigConfig_10000, ((2 + DIN16Num * 10)) * 15, 15, False)
                cboStr_4.Text = stringFromConfig(BigConfig_10000, ((3 + DIN16Num * 10)) * 15, 15, False)

                cboStr_5.Text = stringFromConfig(BigConfig_10000, ((4 + DIN16Num * 10)) * 15, 15, False)
                cboStr_6.Text = stringFromConfig(BigConfig_10000, ((5 + DIN16Num * 10)) * 15, 15, False)

                cboStr_7.Text = stringFromConfig(BigConfig_10000, ((6 + DIN16Num * 10)) * 15, 15, False)
                cboStr_8.Text = stringFromConfig(BigConfig_10000, ((7 + DIN16Num * 10)) * 15, 15, False)

                cboStr_9.Text = stringFromConfig(BigConfig_10000, ((8 + DIN16Num * 10)) * 15, 15, False)
                cboStr_10.Text = stringFromConfig(BigConfig_10000, ((9 + DIN16Num * 10)) * 15, 15, False)

            End With

            With BigConfig_20000
                ' Uses the same layout as above, read from BigConfig_20000, so cboStr_k and
                ' ComboBoxk read the same offset in their own blocks.
                ComboBox1.Text = stringFromConfig(BigConfig_20000, ((0 + DIN16Num * 10)) * 15, 15, False)
                ComboBox2.Text = stringFromConfig(BigConfig_20000, ((1 + DIN16Num * 10)) * 15, 15, False)

                ComboBox3.Text = stringFromConfig(BigConfig_20000, ((2 + DIN16Num * 10)) * 15, 15, False)
                ComboBox4.Text = stringFromConfig(BigConfig_20000, ((3 + DIN16Num * 10)) * 15, 15, False)

                ComboBox5.Text = stringFromConfig(BigConfig_20000, ((4 + DIN16Num * 10)) * 15, 15, False)
                ComboBox6.Text = stringFromConfig(BigConfig_20000, ((5 + DIN16Num * 10)) * 15, 15, False)

                ComboBox7.Text = stringFromConfig(BigConfig_20000, ((6 + DIN16Num * 10)) * 15, 15, False)
                ComboBox8.Text = stringFromConfig(BigConfig_20000, ((7 + DIN16Num * 10)) * 15, 15, False)

                ComboBox9.Text = stringFromConfig(BigConfig_20000, ((8 + DIN16Num * 10)) * 15, 15, False)
                ComboBox10.Text = stringFromConfig(BigConfig_20000, ((9 + DIN16Num * 10)) * 15, 15, False)

            End With

            Dim comb1 As ComboBox
            For Each comb1 In combs1
                ' Trim makes whitespace-only text count as empty. Such boxes get placeholder text
                ' from Info in grey (124,124,124), while real text is set to black, so a box that
                ' showed the placeholder before loses the grey.
                If Len(Trim(comb1.Text)) = 0 Then
                    comb1.Text = Info(info_Text.输入显示内容)
                    comb1.ForeColor = Color.FromArgb(124, 124, 124)
                Else
                    comb1.ForeColor = Color.Black
                End If
            Next

            Dim comb2 As ComboBox
            For Each comb2 In combs2
                If Len(Trim(comb2.Text)) = 0 Then
                    ' Same rule as the loop above, with the placeholder taken from
                    ' info_Text_E(47).
                    comb2.Text = info_Text_E(47)
                    comb2.ForeColor = Color.FromArgb(124, 124, 124)
                Else
                    comb2.ForeColor = Color.Black
                End If
            Next

            Dim i As Integer
            ' Reads back the selections just assigned. They go into slots 0 to 9 when DIN16Num is
            ' 0 and into slots 10 to 19 for any other value, so selectindex needs at least 20
            ' elements and a nonzero group overwrites the upper half.
            For i = 0 To 9
                If DIN16Num = 0 Then
                    selectindex(i) = combs(i).SelectedIndex
                Else
                    selectindex(i + 10) = combs(i).SelectedIndex
                End If
            Next

            ' Reached only when every assignment above succeeded.
            read = False

        Catch ex As Exception
            read = False
            ' The error is shown, not rethrown, so the caller cannot tell that the load stopped
            ' partway.
            ' The reload ends here: under Mono, closing the box enables the page again,
            ' which would read and fail again without end.
            ReadValueFlag = False
            ' The message gives only the form caption; the exception text in ex is not shown.
            MsgBox(Me.Text & " - ReadValue() Error!", 64, "提示")
        End Try
    End Sub

End Class
