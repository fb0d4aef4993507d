' Loads the output-settings page: on load it picks which block of ten outputs to show from
' DIN16Num, fills the combo lists, and then ReadValue copies the stored configuration into the
' controls. In BigConfig_1950.ConfigList each output has a group of four entries, with the type
' code at offset 0 and an alarm-or-output code at offset 1, and the whole block is shifted by
' PYindex. getContent turns the offset-1 code into a radio-button choice and a list position and
' records it in Selects, while setContent turns the controls back into that same entry. Remark
' texts for the block come from BigConfig_10000 and BigConfig_20000 in 15-wide slots.
Imports HPM6_PPU.Common_HPM6_PPU
Imports HPM6_PPU.Define_HPM6_PPU
Imports NorleNix.Globals

Partial Public Class Frm_Output

    Private Sub Frm_Moudle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' combs1 and combs2 must be built before ReadValue, which walks them to put a grey
        ' placeholder into any empty remark box.
        Me.combs1 = New ComboBox() {Me.cboStr_1, Me.cboStr_2, Me.cboStr_3, Me.cboStr_4, Me.cboStr_5, _
                                    Me.cboStr_6, Me.cboStr_7, Me.cboStr_8, Me.cboStr_9, Me.cboStr_10}
        Me.combs2 = New ComboBox() {Me.ComboBox13, Me.ComboBox14, Me.ComboBox15, Me.ComboBox16, Me.ComboBox17, _
                                    Me.ComboBox18, Me.ComboBox19, Me.ComboBox20, Me.ComboBox21, Me.ComboBox22}

        ' DIN16Num picks the block of ten outputs: 0 shows the first block with PYindex 0, and 1
        ' shows the second with PYindex 40. That moves every ConfigList read past the 40 entries
        ' (10 outputs × 4) of the first block. Any other value leaves PYindex and the labels
        ' unchanged.
        If DIN16Num = 0 Then
            PYindex = 0
            Label31.Text = "T(4,5)"
            Label32.Text = "T(4,6)"
            Label33.Text = "T(3,7)"
            Label34.Text = "T(3,8)"
            Label35.Text = "T(9,10)"
            Label36.Text = "T(11-13)"
            Label37.Text = "T(14-16)"
            Label38.Text = "T31"
            Label39.Text = "T32"
            Label40.Text = "T33"

        ElseIf DIN16Num = 1 Then    '如果是第二组，重显示T34~T43
            ' Example: output 0 of this block reads its type from entry 0 + 40 = 40 and its code
            ' from entry 41.
            PYindex = 40
            Label1.Text = "11"
            Label2.Text = "12"
            Label3.Text = "13"
            Label4.Text = "14"
            Label5.Text = "15"
            Label6.Text = "16"
            Label10.Text = "17"
            Label7.Text = "18"
            Label9.Text = "19"
            Label8.Text = "20"

            Label31.Text = "T34"      '重标注T34~T43
            Label32.Text = "T35"
            Label33.Text = "T36"
            Label34.Text = "T37"
            Label35.Text = "T38"
            Label36.Text = "T39"
            Label37.Text = "T40"
            Label38.Text = "T41"
            Label39.Text = "T42"
            Label40.Text = "T43"
        End If

        ' The alarm combos get the OutputAlarm list in all three languages here; getContent later
        ' clears each one and refills it with the list that matches its stored code.
        AddComboItem(ComboBox2, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
        AddComboItem(ComboBox4, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
        AddComboItem(ComboBox6, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
        AddComboItem(ComboBox8, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
        AddComboItem(ComboBox10, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
        AddComboItem(ComboBox12, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
        AddComboItem(ComboBox112, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
        AddComboItem(ComboBox115, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
        AddComboItem(ComboBox118, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
        AddComboItem(ComboBox121, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)

        ' The type combos keep this list. ReadValue sets their SelectedIndex straight from the
        ' stored value, so that value must lie within this list's count.
        AddComboItem(ComboBox1, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox3, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox5, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox7, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox9, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox11, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox111, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox114, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox117, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox120, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)

        Linguister()
        QXShow(Panel12, Panel13, Panel14)

        ' Selects has ten slots, indices 0 to 9, one per output; it must exist before ReadValue
        ' because getContent writes into it.
        Selects = New UShort(9) {}

        ' ReadValue comes last because it relies on PYindex, the filled lists and both combo
        ' arrays being ready.
        ReadValue()
    End Sub
    ''' <summary>
    ''' Shows one output's stored code. index carries the value already read from entry 1 + 4 × Item
    ''' + PYindex, and the method reads that entry again to get the position. Codes of 500 and up
    ''' select the right radio button and the Output list at position code − 500; lower codes select
    ''' the left button and the OutputAlarm list at the code itself. For example, Item 2 with
    ''' PYindex 40 reads entry 49, and a value of 503 gives the right button, position 3 and
    ''' Selects(itemCount) = 503.
    ''' </summary>
    Sub getContent(ByVal com As ComboBox, ByVal index As Integer, ByVal Item As UShort, _
                   ByVal RadioButtonL As RadioButton, ByVal RadioButtonR As RadioButton, ByVal itemCount As Integer)

        If Global.NorleNix.Common.Language = Global.NorleNix.Common._Language.简体中文 Then
            If (index >= 500) Then
                RadioButtonL.Checked = False
                RadioButtonR.Checked = True
                ' Clearing before AddRange swaps the list rather than appending to the one filled
                ' at load. A position past the end of the new list throws, and ReadValue's Catch
                ' handles it.
                com.Items.Clear()
                com.Items.AddRange(ParaSet_HPM6_PPU.Output_C)
                com.SelectedIndex = BigConfig_1950.ConfigList(1 + 4 * Item + PYindex).IndataValue - 500
            Else
                RadioButtonL.Checked = True
                RadioButtonR.Checked = False
                com.Items.Clear()
                com.Items.AddRange(ParaSet_HPM6_PPU.OutputAlarm_C)
                com.SelectedIndex = BigConfig_1950.ConfigList(1 + 4 * Item + PYindex).IndataValue
            End If

        ElseIf Global.NorleNix.Common.Language = Global.NorleNix.Common._Language.繁体中文 Then
            If (index >= 500) Then
                RadioButtonL.Checked = False
                RadioButtonR.Checked = True
                com.Items.Clear()
                com.Items.AddRange(ParaSet_HPM6_PPU.Output_TW)
                com.SelectedIndex = BigConfig_1950.ConfigList(1 + 4 * Item + PYindex).IndataValue - 500
            Else
                RadioButtonL.Checked = True
                RadioButtonR.Checked = False
                com.Items.Clear()
                com.Items.AddRange(ParaSet_HPM6_PPU.OutputAlarm_TW)
                com.SelectedIndex = BigConfig_1950.ConfigList(1 + 4 * Item + PYindex).IndataValue
            End If
        Else
            If (index >= 500) Then
                RadioButtonL.Checked = False
                RadioButtonR.Checked = True
                com.Items.Clear()
                com.Items.AddRange(ParaSet_HPM6_PPU.Output_E)
                com.SelectedIndex = BigConfig_1950.ConfigList(1 + 4 * Item + PYindex).IndataValue - 500
            Else
                RadioButtonL.Checked = True
                RadioButtonR.Checked = False
                com.Items.Clear()
                com.Items.AddRange(ParaSet_HPM6_PPU.OutputAlarm_E)
                com.SelectedIndex = BigConfig_1950.ConfigList(1 + 4 * Item + PYindex).IndataValue
            End If
        End If

        ' Selects keeps the code in the same encoding as storage, adding 500 back for the
        ' right-hand list.
        If RadioButtonL.Checked = True Then
            Selects(itemCount) = com.SelectedIndex
        ElseIf RadioButtonR.Checked = True Then
            Selects(itemCount) = com.SelectedIndex + 500
        End If
    End Sub
    ''' <summary>
    ''' Copies the stored settings of the current ten-output block into the controls. Any exception
    ''' from a step, such as a stored value outside a list's range, stops the rest of the loading
    ''' and goes to the Catch.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ' Each pair of check boxes reads the same ConfigList entry of one output, once against
            ' BigConfig_5000 and once against BigConfig_5500, with 64 passed to readLevel.
            ' Successive outputs step by 4 entries.
            CheckBox1.Checked = readLevel(BigConfig_1950, 0 + PYindex, BigConfig_5000, 64)
            CheckBox2.Checked = readLevel(BigConfig_1950, 0 + PYindex, BigConfig_5500, 64)
            CheckBox4.Checked = readLevel(BigConfig_1950, 4 + PYindex, BigConfig_5000, 64)
            CheckBox3.Checked = readLevel(BigConfig_1950, 4 + PYindex, BigConfig_5500, 64)
            CheckBox6.Checked = readLevel(BigConfig_1950, 8 + PYindex, BigConfig_5000, 64)
            CheckBox5.Checked = readLevel(BigConfig_1950, 8 + PYindex, BigConfig_5500, 64)
            CheckBox8.Checked = readLevel(BigConfig_1950, 12 + PYindex, BigConfig_5000, 64)
            CheckBox7.Checked = readLevel(BigConfig_1950, 12 + PYindex, BigConfig_5500, 64)
            CheckBox10.Checked = readLevel(BigConfig_1950, 16 + PYindex, BigConfig_5000, 64)
            CheckBox9.Checked = readLevel(BigConfig_1950, 16 + PYindex, BigConfig_5500, 64)
            CheckBox12.Checked = readLevel(BigConfig_1950, 20 + PYindex, BigConfig_5000, 64)
            CheckBox11.Checked = readLevel(BigConfig_1950, 20 + PYindex, BigConfig_5500, 64)
            CheckBox14.Checked = readLevel(BigConfig_1950, 24 + PYindex, BigConfig_5000, 64)
            CheckBox13.Checked = readLevel(BigConfig_1950, 24 + PYindex, BigConfig_5500, 64)
            CheckBox16.Checked = readLevel(BigConfig_1950, 28 + PYindex, BigConfig_5000, 64)
            CheckBox15.Checked = readLevel(BigConfig_1950, 28 + PYindex, BigConfig_5500, 64)
            CheckBox18.Checked = readLevel(BigConfig_1950, 32 + PYindex, BigConfig_5000, 64)
            CheckBox17.Checked = readLevel(BigConfig_1950, 32 + PYindex, BigConfig_5500, 64)
            CheckBox20.Checked = readLevel(BigConfig_1950, 36 + PYindex, BigConfig_5000, 64)
            CheckBox19.Checked = readLevel(BigConfig_1950, 36 + PYindex, BigConfig_5500, 64)

            ''Comboxes1
            ComboBox1.SelectedIndex = BigConfig_1950.ConfigList(0 + PYindex).IndataValue
            ComboBox3.SelectedIndex = BigConfig_1950.ConfigList(4 + PYindex).IndataValue
            ComboBox5.SelectedIndex = BigConfig_1950.ConfigList(8 + PYindex).IndataValue
            ComboBox7.SelectedIndex = BigConfig_1950.ConfigList(12 + PYindex).IndataValue
            ComboBox9.SelectedIndex = BigConfig_1950.ConfigList(16 + PYindex).IndataValue
            ComboBox11.SelectedIndex = BigConfig_1950.ConfigList(20 + PYindex).IndataValue
            ComboBox111.SelectedIndex = BigConfig_1950.ConfigList(24 + PYindex).IndataValue
            ComboBox114.SelectedIndex = BigConfig_1950.ConfigList(28 + PYindex).IndataValue
            ComboBox117.SelectedIndex = BigConfig_1950.ConfigList(32 + PYindex).IndataValue
            ComboBox120.SelectedIndex = BigConfig_1950.ConfigList(36 + PYindex).IndataValue

            ''ComboBoxes2
            ByHand = False
            ' ByHand stays False while getContent changes radio buttons and lists from code, and
            ' it is set back to True on both the normal and the error path. The third argument is
            ' the output number within the block and the sixth is its Selects slot; here both
            ' match.
            getContent(ComboBox2, BigConfig_1950.ConfigList(1 + PYindex).IndataValue, 0, RadioButton1, RadioButton2, 0)
            getContent(ComboBox4, BigConfig_1950.ConfigList(5 + PYindex).IndataValue, 1, RadioButton4, RadioButton3, 1)
            getContent(ComboBox6, BigConfig_1950.ConfigList(9 + PYindex).IndataValue, 2, RadioButton6, RadioButton5, 2)
            getContent(ComboBox8, BigConfig_1950.ConfigList(13 + PYindex).IndataValue, 3, RadioButton8, RadioButton7, 3)
            getContent(ComboBox10, BigConfig_1950.ConfigList(17 + PYindex).IndataValue, 4, RadioButton10, RadioButton9, 4)
            getContent(ComboBox12, BigConfig_1950.ConfigList(21 + PYindex).IndataValue, 5, RadioButton12, RadioButton11, 5)
            ''其余
            getContent(ComboBox112, BigConfig_1950.ConfigList(25 + PYindex).IndataValue, 6, RadioButton14, RadioButton13, 6)
            getContent(ComboBox115, BigConfig_1950.ConfigList(29 + PYindex).IndataValue, 7, RadioButton16, RadioButton15, 7)
            getContent(ComboBox118, BigConfig_1950.ConfigList(33 + PYindex).IndataValue, 8, RadioButton18, RadioButton17, 8)
            getContent(ComboBox121, BigConfig_1950.ConfigList(37 + PYindex).IndataValue, 9, RadioButton20, RadioButton19, 9)


            Dim c As BigConfig = BigConfig_10000
            ' Each remark sits in a 15-wide slot at slot number × 15. The block's slots are 40 to
            ' 49, or 50 to 59 when DIN16Num is 1, so cboStr_1 then reads from (40 + 10) × 15 =
            ' 750.
            cboStr_1.Text = stringFromConfig(c, (40 + DIN16Num * 10) * 15, 15, False) 'T31~T40 DOUT备注
            cboStr_2.Text = stringFromConfig(c, (41 + DIN16Num * 10) * 15, 15, False)
            cboStr_3.Text = stringFromConfig(c, (42 + DIN16Num * 10) * 15, 15, False)
            cboStr_4.Text = stringFromConfig(c, (43 + DIN16Num * 10) * 15, 15, False)
            cboStr_5.Text = stringFromConfig(c, (44 + DIN16Num * 10) * 15, 15, False)
            cboStr_6.Text = stringFromConfig(c, (45 + DIN16Num * 10) * 15, 15, False)
            cboStr_7.Text = stringFromConfig(c, (46 + DIN16Num * 10) * 15, 15, False)
            cboStr_8.Text = stringFromConfig(c, (47 + DIN16Num * 10) * 15, 15, False)
            cboStr_9.Text = stringFromConfig(c, (48 + DIN16Num * 10) * 15, 15, False)
            cboStr_10.Text = stringFromConfig(c, (49 + DIN16Num * 10) * 15, 15, False)

            Dim d As BigConfig = BigConfig_20000
            ' Same slot layout as above, taken from BigConfig_20000 instead.
            ComboBox13.Text = stringFromConfig(d, (40 + DIN16Num * 10) * 15, 15, False) 'T31-T40 ComboBoxes13~22
            ComboBox14.Text = stringFromConfig(d, (41 + DIN16Num * 10) * 15, 15, False)
            ComboBox15.Text = stringFromConfig(d, (42 + DIN16Num * 10) * 15, 15, False)
            ComboBox16.Text = stringFromConfig(d, (43 + DIN16Num * 10) * 15, 15, False)
            ComboBox17.Text = stringFromConfig(d, (44 + DIN16Num * 10) * 15, 15, False)
            ComboBox18.Text = stringFromConfig(d, (45 + DIN16Num * 10) * 15, 15, False)
            ComboBox19.Text = stringFromConfig(d, (46 + DIN16Num * 10) * 15, 15, False)
            ComboBox20.Text = stringFromConfig(d, (47 + DIN16Num * 10) * 15, 15, False)
            ComboBox21.Text = stringFromConfig(d, (48 + DIN16Num * 10) * 15, 15, False)
            ComboBox22.Text = stringFromConfig(d, (49 + DIN16Num * 10) * 15, 15, False)

            ' A box that is empty or holds only spaces gets a placeholder in grey (RGB 7C,7C,7C),
            ' and any real text is shown in black so the two can be told apart.
            For Each com As ComboBox In combs1
                If Len(Trim(com.Text)) = 0 Then
                    com.Text = Info1(ParaSet_HPM6_PPU.info_Text.输出口备注显示字符串)
                    com.ForeColor = Color.FromArgb(&H7C, &H7C, &H7C)
                Else
                    com.ForeColor = Color.Black
                End If
            Next

            For Each com As ComboBox In combs2
                If Len(Trim(com.Text)) = 0 Then
                    ' Unlike combs1, the placeholder here always comes from the English text
                    ' table, entry 56, whatever the language.
                    com.Text = ParaSet_HPM6_PPU.info_Text_E(56)
                    com.ForeColor = Color.FromArgb(&H7C, &H7C, &H7C)
                Else
                    com.ForeColor = Color.Black
                End If
            Next

            ByHand = True
        Catch ex As Exception
            ' ByHand is restored here too, so a failed load does not leave it False.
            ByHand = True
            ' The reload ends here: under Mono, closing the box enables the page again,
            ' which would read and fail again without end.
            ReadValueFlag = False
            MsgBox(Me.Text + " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub
    ''' <summary>
    ''' The inverse of getContent: writes the chosen position into entry 1 + 4 × Item + PYindex,
    ''' adding 500 when the right radio button is checked. If neither button is checked, nothing is
    ''' written. With the left button checked, a SelectedIndex of −1 makes CUShort throw an
    ''' OverflowException.
    ''' </summary>
    Sub setContent(ByVal com As ComboBox, ByVal Item As UShort, ByVal RadioButtonL As RadioButton, ByVal RadioButtonR As RadioButton)
        If (RadioButtonL.Checked = True) Then
            BigConfig_1950.ConfigList(1 + 4 * Item + PYindex).IndataValue = CUShort(com.SelectedIndex)
        ElseIf (RadioButtonR.Checked = True) Then
            BigConfig_1950.ConfigList(1 + 4 * Item + PYindex).IndataValue = CUShort(com.SelectedIndex + 500)
        End If
    End Sub

End Class
