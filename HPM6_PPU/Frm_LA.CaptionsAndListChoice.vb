' Localizes the captions of this form's role check boxes, alarm/function radio buttons, language
' labels and group box title. It also drives two sets of sixteen editable combo boxes and the item
' lists of several combo boxes tied to radio button pairs. Linguister picks one caption set from
' Common.Language. Each editable combo box shows grey placeholder text while empty: LostFocus
' writes it, MouseClick removes it, and TextChanged passes every other text to a UTF-8 byte check.
' Each radio button pair reloads one target combo box with either the OutputAlarm or the Output
' arrays, but only while the shared ByHand flag is True.
Imports NorleNix
Imports NorleNix.Menu.MenuItems
Imports NorleNix.Language
Partial Public Class Frm_LA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps placeholder text back to an empty string. The input is compared with entry 56 of all
    ''' three info_Text arrays, so a match from any language's array returns "". The ComboBox61
    ''' group writes info_Text_E(56) into empty boxes, so passing such a box's text here yields ""
    ''' instead of the placeholder. Any other text, including an already empty one, is returned
    ''' unchanged.
    ''' </summary>
    Private Function GetStr(ByVal tempStr As String) As String

        If tempStr = ParaSet_HPM6_PPU.info_Text_C(56) Or tempStr = ParaSet_HPM6_PPU.info_Text_TW(56) Or tempStr = ParaSet_HPM6_PPU.info_Text_E(56) Then
            Return ""
        Else
            Return tempStr
        End If
    End Function


    ''' <summary>
    ''' Sets every fixed caption on the form in one pass. The two Chinese branches assign identical
    ''' strings, and all three branches give Labels 17 to 48 the same texts, so only the check box
    ''' and radio button captions change with the language. Calling it again after a language change
    ''' simply overwrites the earlier captions.
    ''' </summary>
    Public Sub Linguister()

        If (Common.Language = Common._Language.简体中文) Then
            ' CheckBox1, 4, 6, 8, 10, 12, 14, 16, 18, 20, 22, 24, 26, 28, 31 and 32 get the
            ' technician caption and the other sixteen get the operator caption. The split does
            ' not follow odd or even numbering (CheckBox1 and CheckBox4 versus CheckBox2 and
            ' CheckBox3), so check this list, not the control number, before changing a caption.
            CheckBox1.Text = "技术员"
            CheckBox4.Text = "技术员"
            CheckBox6.Text = "技术员"
            CheckBox8.Text = "技术员"
            CheckBox10.Text = "技术员"
            CheckBox12.Text = "技术员"
            CheckBox14.Text = "技术员"
            CheckBox16.Text = "技术员"
            CheckBox32.Text = "技术员"
            CheckBox31.Text = "技术员"
            CheckBox28.Text = "技术员"
            CheckBox26.Text = "技术员"
            CheckBox24.Text = "技术员"
            CheckBox22.Text = "技术员"
            CheckBox20.Text = "技术员"
            CheckBox18.Text = "技术员"
            CheckBox2.Text = "操作员"
            CheckBox3.Text = "操作员"
            CheckBox5.Text = "操作员"
            CheckBox7.Text = "操作员"
            CheckBox9.Text = "操作员"
            CheckBox11.Text = "操作员"
            CheckBox13.Text = "操作员"
            CheckBox15.Text = "操作员"

            CheckBox30.Text = "操作员"
            CheckBox29.Text = "操作员"
            CheckBox27.Text = "操作员"
            CheckBox25.Text = "操作员"
            CheckBox23.Text = "操作员"
            CheckBox21.Text = "操作员"
            CheckBox19.Text = "操作员"
            CheckBox17.Text = "操作员"

            ' Radio buttons come in pairs, and each pair shares one target combo box in the
            ' CheckedChanged handlers below. RadioButton1 is the only odd-numbered button with the
            ' alarm caption. From RadioButton3 on, the even-numbered button is the alarm one and
            ' the odd-numbered button the function one, matching the list its handler loads.
            RadioButton1.Text = "报警"
            RadioButton2.Text = "功能"
            ' The language labels get these same two strings in all three branches, so editing
            ' them in one branch leaves the other branches unchanged.
            Label17.Text = "中文"
            Label18.Text = "English"
            RadioButton4.Text = "报警"
            RadioButton3.Text = "功能"
            Label19.Text = "中文"
            Label20.Text = "English"

            RadioButton6.Text = "报警"
            RadioButton5.Text = "功能"
            Label21.Text = "中文"
            Label22.Text = "English"
            RadioButton8.Text = "报警"
            RadioButton7.Text = "功能"
            Label23.Text = "中文"
            Label24.Text = "English"

            RadioButton10.Text = "报警"
            RadioButton9.Text = "功能"
            Label25.Text = "中文"
            Label26.Text = "English"
            RadioButton12.Text = "报警"
            RadioButton11.Text = "功能"
            Label27.Text = "中文"
            Label28.Text = "English"

            RadioButton14.Text = "报警"
            RadioButton13.Text = "功能"
            Label29.Text = "中文"
            Label30.Text = "English"
            RadioButton16.Text = "报警"
            RadioButton15.Text = "功能"
            Label31.Text = "中文"
            Label32.Text = "English"


            RadioButton18.Text = "报警"
            RadioButton17.Text = "功能"
            Label33.Text = "中文"
            Label34.Text = "English"
            RadioButton20.Text = "报警"
            RadioButton19.Text = "功能"
            Label35.Text = "中文"
            Label36.Text = "English"

            RadioButton22.Text = "报警"
            RadioButton21.Text = "功能"
            Label37.Text = "中文"
            Label38.Text = "English"
            RadioButton24.Text = "报警"
            RadioButton23.Text = "功能"
            Label39.Text = "中文"
            Label40.Text = "English"


            RadioButton26.Text = "报警"
            RadioButton25.Text = "功能"
            Label41.Text = "中文"
            Label42.Text = "English"
            RadioButton28.Text = "报警"
            RadioButton27.Text = "功能"
            Label43.Text = "中文"
            Label44.Text = "English"


            RadioButton30.Text = "报警"
            RadioButton29.Text = "功能"
            Label45.Text = "中文"
            Label46.Text = "English"
            RadioButton32.Text = "报警"
            RadioButton31.Text = "功能"
            Label47.Text = "中文"
            Label48.Text = "English"

            ' Because & binds more loosely than +, DIN16Num + 1 is computed before the
            ' concatenation. A DIN16Num of 0 gives the title LA16-1, and 5 gives LA16-6. The same
            ' line appears in every branch, so the title does not depend on the language.
            GroupBox1.Text = "LA16-" & Define_HPM6_PPU.DIN16Num + 1
        ElseIf (Common.Language = Common._Language.繁体中文) Then
            CheckBox1.Text = "技术员"
            CheckBox4.Text = "技术员"
            CheckBox6.Text = "技术员"
            CheckBox8.Text = "技术员"
            CheckBox10.Text = "技术员"
            CheckBox12.Text = "技术员"
            CheckBox14.Text = "技术员"
            CheckBox16.Text = "技术员"
            CheckBox32.Text = "技术员"
            CheckBox31.Text = "技术员"
            CheckBox28.Text = "技术员"
            CheckBox26.Text = "技术员"
            CheckBox24.Text = "技术员"
            CheckBox22.Text = "技术员"
            CheckBox20.Text = "技术员"
            CheckBox18.Text = "技术员"
            CheckBox2.Text = "操作员"
            CheckBox3.Text = "操作员"
            CheckBox5.Text = "操作员"
            CheckBox7.Text = "操作员"
            CheckBox9.Text = "操作员"
            CheckBox11.Text = "操作员"
            CheckBox13.Text = "操作员"
            CheckBox15.Text = "操作员"

            CheckBox30.Text = "操作员"
            CheckBox29.Text = "操作员"
            CheckBox27.Text = "操作员"
            CheckBox25.Text = "操作员"
            CheckBox23.Text = "操作员"
            CheckBox21.Text = "操作员"
            CheckBox19.Text = "操作员"
            CheckBox17.Text = "操作员"

            RadioButton1.Text = "报警"
            RadioButton2.Text = "功能"
            Label17.Text = "中文"
            Label18.Text = "English"
            RadioButton4.Text = "报警"
            RadioButton3.Text = "功能"
            Label19.Text = "中文"
            Label20.Text = "English"

            RadioButton6.Text = "报警"
            RadioButton5.Text = "功能"
            Label21.Text = "中文"
            Label22.Text = "English"
            RadioButton8.Text = "报警"
            RadioButton7.Text = "功能"
            Label23.Text = "中文"
            Label24.Text = "English"

            RadioButton10.Text = "报警"
            RadioButton9.Text = "功能"
            Label25.Text = "中文"
            Label26.Text = "English"
            RadioButton12.Text = "报警"
            RadioButton11.Text = "功能"
            Label27.Text = "中文"
            Label28.Text = "English"

            RadioButton14.Text = "报警"
            RadioButton13.Text = "功能"
            Label29.Text = "中文"
            Label30.Text = "English"
            RadioButton16.Text = "报警"
            RadioButton15.Text = "功能"
            Label31.Text = "中文"
            Label32.Text = "English"


            RadioButton18.Text = "报警"
            RadioButton17.Text = "功能"
            Label33.Text = "中文"
            Label34.Text = "English"
            RadioButton20.Text = "报警"
            RadioButton19.Text = "功能"
            Label35.Text = "中文"
            Label36.Text = "English"

            RadioButton22.Text = "报警"
            RadioButton21.Text = "功能"
            Label37.Text = "中文"
            Label38.Text = "English"
            RadioButton24.Text = "报警"
            RadioButton23.Text = "功能"
            Label39.Text = "中文"
            Label40.Text = "English"


            RadioButton26.Text = "报警"
            RadioButton25.Text = "功能"
            Label41.Text = "中文"
            Label42.Text = "English"
            RadioButton28.Text = "报警"
            RadioButton27.Text = "功能"
            Label43.Text = "中文"
            Label44.Text = "English"


            RadioButton30.Text = "报警"
            RadioButton29.Text = "功能"
            Label45.Text = "中文"
            Label46.Text = "English"
            RadioButton32.Text = "报警"
            RadioButton31.Text = "功能"
            Label47.Text = "中文"
            Label48.Text = "English"

            GroupBox1.Text = "LA16-" & Define_HPM6_PPU.DIN16Num + 1
        Else
            CheckBox1.Text = "Technician"
            CheckBox4.Text = "Technician"
            CheckBox6.Text = "Technician"
            CheckBox8.Text = "Technician"
            CheckBox10.Text = "Technician"
            CheckBox12.Text = "Technician"
            CheckBox14.Text = "Technician"
            CheckBox16.Text = "Technician"
            CheckBox32.Text = "Technician"
            CheckBox31.Text = "Technician"
            CheckBox28.Text = "Technician"
            CheckBox26.Text = "Technician"
            CheckBox24.Text = "Technician"
            CheckBox22.Text = "Technician"
            CheckBox20.Text = "Technician"
            CheckBox18.Text = "Technician"
            CheckBox2.Text = "Operator"
            CheckBox3.Text = "Operator"
            CheckBox5.Text = "Operator"
            CheckBox7.Text = "Operator"
            CheckBox9.Text = "Operator"
            CheckBox11.Text = "Operator"
            CheckBox13.Text = "Operator"
            CheckBox15.Text = "Operator"

            CheckBox30.Text = "Operator"
            CheckBox29.Text = "Operator"
            CheckBox27.Text = "Operator"
            CheckBox25.Text = "Operator"
            CheckBox23.Text = "Operator"
            CheckBox21.Text = "Operator"
            CheckBox19.Text = "Operator"
            CheckBox17.Text = "Operator"

            ' English captions differ only in the role and radio texts; the language labels keep
            ' the same pair as in the Chinese branches.
            RadioButton1.Text = "Alarm"
            RadioButton2.Text = "Function"
            Label17.Text = "中文"
            Label18.Text = "English"
            RadioButton4.Text = "Alarm"
            RadioButton3.Text = "Function"
            Label19.Text = "中文"
            Label20.Text = "English"

            RadioButton6.Text = "Alarm"
            RadioButton5.Text = "Function"
            Label21.Text = "中文"
            Label22.Text = "English"
            RadioButton8.Text = "Alarm"
            RadioButton7.Text = "Function"
            Label23.Text = "中文"
            Label24.Text = "English"

            RadioButton10.Text = "Alarm"
            RadioButton9.Text = "Function"
            Label25.Text = "中文"
            Label26.Text = "English"
            RadioButton12.Text = "Alarm"
            RadioButton11.Text = "Function"
            Label27.Text = "中文"
            Label28.Text = "English"

            RadioButton14.Text = "Alarm"
            RadioButton13.Text = "Function"
            Label29.Text = "中文"
            Label30.Text = "English"
            RadioButton16.Text = "Alarm"
            RadioButton15.Text = "Function"
            Label31.Text = "中文"
            Label32.Text = "English"

            RadioButton18.Text = "Alarm"
            RadioButton17.Text = "Function"
            Label33.Text = "中文"
            Label34.Text = "English"
            RadioButton20.Text = "Alarm"
            RadioButton19.Text = "Function"
            Label35.Text = "中文"
            Label36.Text = "English"

            RadioButton22.Text = "Alarm"
            RadioButton21.Text = "Function"
            Label37.Text = "中文"
            Label38.Text = "English"
            RadioButton24.Text = "Alarm"
            RadioButton23.Text = "Function"
            Label39.Text = "中文"
            Label40.Text = "English"


            RadioButton26.Text = "Alarm"
            RadioButton25.Text = "Function"
            Label41.Text = "中文"
            Label42.Text = "English"
            RadioButton28.Text = "Alarm"
            RadioButton27.Text = "Function"
            Label43.Text = "中文"
            Label44.Text = "English"


            RadioButton30.Text = "Alarm"
            RadioButton29.Text = "Function"
            Label45.Text = "中文"
            Label46.Text = "English"
            RadioButton32.Text = "Alarm"
            RadioButton31.Text = "Function"
            Label47.Text = "中文"
            Label48.Text = "English"

            GroupBox1.Text = "LA16-" & Define_HPM6_PPU.DIN16Num + 1
        End If

    End Sub
    ''' <summary>
    ''' Removes the placeholder when the user clicks into one of cboStr_1 to cboStr_16, so typed
    ''' text does not append to it. The comparison value comes from Common_HPM6_PPU.Info1 with the
    ''' 输出口备注显示字符串 key, the same value cboStr_1_LostFocus writes. Both handlers must use the same
    ''' source, or the placeholder would never be cleared. Real user text is left alone.
    ''' </summary>
    Private Sub cboStr_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboStr_1.MouseClick, cboStr_2.MouseClick, cboStr_3.MouseClick, cboStr_4.MouseClick, cboStr_5.MouseClick, cboStr_6.MouseClick, cboStr_7.MouseClick, cboStr_8.MouseClick, cboStr_9.MouseClick, cboStr_10.MouseClick, cboStr_11.MouseClick, cboStr_12.MouseClick, cboStr_13.MouseClick, cboStr_14.MouseClick, cboStr_15.MouseClick, cboStr_16.MouseClick
        Dim tempcbo As ComboBox = CType(sender, ComboBox)
        ' Only an exact match is cleared; text that merely contains the placeholder stays in the
        ' box.
        If tempcbo.Text = Common_HPM6_PPU.Info1(ParaSet_HPM6_PPU.info_Text.输出口备注显示字符串) Then
            tempcbo.Text = ""
            ' Black restores the normal text colour, replacing the grey 124,124,124 that LostFocus
            ' gives the placeholder.
            tempcbo.ForeColor = Color.Black
        End If

    End Sub
    ''' <summary>
    ''' Same click handling for ComboBox61 to ComboBox76, except that the comparison uses
    ''' info_Text_E(56), which does not depend on Common.Language. This matches what
    ''' ComboBox61_LostFocus writes.
    ''' </summary>
    Private Sub ComboBox61_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox61.MouseClick, ComboBox62.MouseClick, ComboBox63.MouseClick, ComboBox64.MouseClick, ComboBox65.MouseClick, ComboBox66.MouseClick, ComboBox67.MouseClick, ComboBox68.MouseClick, ComboBox69.MouseClick, ComboBox70.MouseClick, ComboBox71.MouseClick, ComboBox72.MouseClick, ComboBox73.MouseClick, ComboBox74.MouseClick, ComboBox75.MouseClick, ComboBox76.MouseClick
        Dim tempcbo As ComboBox = CType(sender, ComboBox)
        If tempcbo.Text = ParaSet_HPM6_PPU.info_Text_E(56) Then
            tempcbo.Text = ""
            tempcbo.ForeColor = Color.Black
        End If

    End Sub

    ''' <summary>
    ''' Runs on every text change of cboStr_1 to cboStr_16, including changes made in code by the
    ''' click and LostFocus handlers. The placeholder is excluded, so writing it into an empty box
    ''' is never passed to ChkTxtMaxByte_UTF8. All other text goes through that call with the
    ''' argument 30, including the empty string left after a click.
    ''' </summary>
    Private Sub cboStr_1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStr_1.TextChanged, cboStr_2.TextChanged, cboStr_3.TextChanged, cboStr_4.TextChanged, cboStr_5.TextChanged, cboStr_6.TextChanged, cboStr_7.TextChanged, cboStr_8.TextChanged, cboStr_9.TextChanged, cboStr_10.TextChanged, cboStr_11.TextChanged, cboStr_12.TextChanged, cboStr_13.TextChanged, cboStr_14.TextChanged, cboStr_15.TextChanged, cboStr_16.TextChanged

        Dim tempcbo As ComboBox = CType(sender, ComboBox)
        If tempcbo.Text <> Common_HPM6_PPU.Info1(ParaSet_HPM6_PPU.info_Text.输出口备注显示字符串) Then
            Common_HPM6_PPU.ChkTxtMaxByte_UTF8(sender, 30)
        End If
    End Sub
    ''' <summary>
    ''' Counterpart for ComboBox61 to ComboBox76; it excludes the info_Text_E(56) placeholder
    ''' instead of the Info1 value.
    ''' </summary>
    Private Sub ComboBox61_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox61.TextChanged, ComboBox62.TextChanged, ComboBox63.TextChanged, ComboBox64.TextChanged, ComboBox65.TextChanged, ComboBox66.TextChanged, ComboBox67.TextChanged, ComboBox68.TextChanged, ComboBox69.TextChanged, ComboBox70.TextChanged, ComboBox71.TextChanged, ComboBox72.TextChanged, ComboBox73.TextChanged, ComboBox74.TextChanged, ComboBox75.TextChanged, ComboBox76.TextChanged

        Dim tempcbo As ComboBox = CType(sender, ComboBox)
        If tempcbo.Text <> ParaSet_HPM6_PPU.info_Text_E(56) Then
            Common_HPM6_PPU.ChkTxtMaxByte_UTF8(sender, 30)
        End If
    End Sub
    ''' <summary>
    ''' Restores the placeholder when focus leaves an empty box. Trim strips surrounding spaces
    ''' before the length test, so a box holding only "   " also gets the placeholder and loses the
    ''' spaces. Non-empty text is kept but recoloured black. This matters for a box reached by
    ''' keyboard instead of a click: the click handler never ran, so its text stayed grey while
    ''' being typed.
    ''' </summary>
    Private Sub cboStr_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStr_1.LostFocus, cboStr_2.LostFocus, cboStr_3.LostFocus, cboStr_4.LostFocus, cboStr_5.LostFocus, cboStr_6.LostFocus, cboStr_7.LostFocus, cboStr_8.LostFocus, cboStr_9.LostFocus, cboStr_10.LostFocus, cboStr_11.LostFocus, cboStr_12.LostFocus, cboStr_13.LostFocus, cboStr_14.LostFocus, cboStr_15.LostFocus, cboStr_16.LostFocus

        Dim tempcbo As ComboBox = CType(sender, ComboBox)
        If Len(Trim(tempcbo.Text)) = 0 Then
            tempcbo.Text = Common_HPM6_PPU.Info1(ParaSet_HPM6_PPU.info_Text.输出口备注显示字符串)
            ' The grey 124,124,124 marks the text as placeholder; the click handlers reset the
            ' colour to black.
            tempcbo.ForeColor = Color.FromArgb(124, 124, 124)
        Else
            tempcbo.ForeColor = Color.Black
        End If
    End Sub
    ''' <summary>
    ''' Same rule for ComboBox61 to ComboBox76, but it writes info_Text_E(56) instead of the Info1
    ''' value, which is the string GetStr turns back into "".
    ''' </summary>
    Private Sub ComboBox61_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox61.LostFocus, ComboBox62.LostFocus, ComboBox63.LostFocus, ComboBox64.LostFocus, ComboBox65.LostFocus, ComboBox66.LostFocus, ComboBox67.LostFocus, ComboBox68.LostFocus, ComboBox69.LostFocus, ComboBox70.LostFocus, ComboBox71.LostFocus, ComboBox72.LostFocus, ComboBox73.LostFocus, ComboBox74.LostFocus, ComboBox75.LostFocus, ComboBox76.LostFocus

        Dim tempcbo As ComboBox = CType(sender, ComboBox)
        If Len(Trim(tempcbo.Text)) = 0 Then
            tempcbo.Text = ParaSet_HPM6_PPU.info_Text_E(56)
            tempcbo.ForeColor = Color.FromArgb(124, 124, 124)
        Else
            tempcbo.ForeColor = Color.Black
        End If
    End Sub
    ''' <summary>
    ''' Reloads ComboBox2 with the OutputAlarm arrays, the alarm list for this pair. Nothing happens
    ''' unless ByHand is True, so changing the button while ByHand is False leaves the current items
    ''' and selection as they are. The Checked value is not tested, so the reload runs both when
    ''' RadioButton1 becomes checked and when it is cleared. Within a pair, the box keeps the list
    ''' loaded by whichever handler ran last.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If ByHand = True Then
            ' Emptying the box before AddComboItem fills it means the result does not depend on
            ' what the box held before.
            ComboBox2.Items.Clear()
            ' The _C, _TW and _E OutputAlarm arrays are all handed to AddComboItem together with
            ' the box, so any choice among them is made there, not here.
            Common_HPM6_PPU.AddComboItem(ComboBox2, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            ' Index 0 selects the first loaded item. If no items were added, setting SelectedIndex
            ' to 0 raises ArgumentOutOfRangeException, so the arrays must yield at least one item.
            ComboBox2.SelectedIndex = 0

        End If

    End Sub
    ''' <summary>
    ''' Function partner of the RadioButton1 handler: same guard and steps on ComboBox2, but it
    ''' loads the Output arrays instead of OutputAlarm.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If ByHand = True Then
            ComboBox2.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox2, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            ComboBox2.SelectedIndex = 0

        End If

    End Sub
    ''' <summary>
    ''' Second pair: RadioButton4 loads the alarm arrays into ComboBox4. Here the higher-numbered
    ''' button is the alarm one, unlike the first pair.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If ByHand = True Then
            ComboBox4.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox4, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            ComboBox4.SelectedIndex = 0

        End If


    End Sub
    ''' <summary>
    ''' RadioButton3 loads the Output arrays into the same ComboBox4, replacing whatever
    ''' RadioButton4 loaded.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If ByHand = True Then
            ComboBox4.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox4, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            ComboBox4.SelectedIndex = 0

        End If

    End Sub
    ''' <summary>
    ''' RadioButton6 loads the alarm list into ComboBox6. From this pair through RadioButton12, the
    ''' target box number equals the alarm button's number.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If ByHand = True Then
            ComboBox6.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox6, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            ComboBox6.SelectedIndex = 0

        End If

    End Sub
    ''' <summary>
    ''' RadioButton5 loads the Output arrays into ComboBox6.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If ByHand = True Then
            ComboBox6.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox6, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            ComboBox6.SelectedIndex = 0

        End If

    End Sub
    ''' <summary>
    ''' RadioButton8 loads the alarm list into ComboBox8.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If ByHand = True Then
            ComboBox8.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox8, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            ComboBox8.SelectedIndex = 0

        End If


    End Sub
    ''' <summary>
    ''' RadioButton7 loads the function list into ComboBox8.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If ByHand = True Then
            ComboBox8.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox8, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            ComboBox8.SelectedIndex = 0

        End If


    End Sub
    ''' <summary>
    ''' RadioButton10 loads the alarm list into ComboBox10.
    ''' </summary>
    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        If ByHand = True Then
            ComboBox10.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox10, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            ComboBox10.SelectedIndex = 0

        End If

    End Sub
    ''' <summary>
    ''' RadioButton9 loads the function list into ComboBox10.
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        If ByHand = True Then
            ComboBox10.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox10, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            ComboBox10.SelectedIndex = 0

        End If

    End Sub
    ''' <summary>
    ''' RadioButton12 loads the alarm list into ComboBox12.
    ''' </summary>
    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        If ByHand = True Then
            ComboBox12.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox12, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            ComboBox12.SelectedIndex = 0

        End If


    End Sub
    ''' <summary>
    ''' RadioButton11 loads the function list into ComboBox12.
    ''' </summary>
    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        If ByHand = True Then
            ComboBox12.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox12, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            ComboBox12.SelectedIndex = 0

        End If


    End Sub
    ''' <summary>
    ''' From this pair on, the target box number no longer follows the button number: RadioButton14
    ''' and RadioButton13 feed ComboBox112. Renumbering controls therefore means checking each
    ''' handler's target.
    ''' </summary>
    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        If ByHand = True Then
            ComboBox112.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox112, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            ComboBox112.SelectedIndex = 0

        End If

    End Sub
    ''' <summary>
    ''' RadioButton13 loads the function list into ComboBox112.
    ''' </summary>
    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        If ByHand = True Then
            ComboBox112.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox112, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            ComboBox112.SelectedIndex = 0

        End If

    End Sub
    ''' <summary>
    ''' RadioButton16 and RadioButton15 share ComboBox115; this handler loads the alarm arrays.
    ''' </summary>
    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.CheckedChanged
        If ByHand = True Then
            ComboBox115.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox115, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            ComboBox115.SelectedIndex = 0

        End If

    End Sub
    ''' <summary>
    ''' RadioButton15 loads the Output arrays into ComboBox115.
    ''' </summary>
    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        If ByHand = True Then
            ComboBox115.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox115, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            ComboBox115.SelectedIndex = 0

        End If

    End Sub
    ''' <summary>
    ''' RadioButton18 loads the alarm list into ComboBox22.
    ''' </summary>
    Private Sub RadioButton18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton18.CheckedChanged
        If ByHand = True Then
            ComboBox22.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox22, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            ComboBox22.SelectedIndex = 0

        End If


    End Sub
    ''' <summary>
    ''' RadioButton17 loads the function list into ComboBox22.
    ''' </summary>
    Private Sub RadioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.CheckedChanged
        If ByHand = True Then
            ComboBox22.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox22, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            ComboBox22.SelectedIndex = 0

        End If


    End Sub
    ''' <summary>
    ''' RadioButton20 loads the alarm list into ComboBox36. The next pair targets ComboBox25, so
    ''' target numbers are not in ascending order either.
    ''' </summary>
    Private Sub RadioButton20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton20.CheckedChanged
        If ByHand = True Then
            ComboBox36.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox36, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            ComboBox36.SelectedIndex = 0

        End If



    End Sub
    ''' <summary>
    ''' RadioButton19 loads the function list into ComboBox36.
    ''' </summary>
    Private Sub RadioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton19.CheckedChanged
        If ByHand = True Then
            ComboBox36.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox36, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            ComboBox36.SelectedIndex = 0

        End If


    End Sub
    ''' <summary>
    ''' RadioButton22 loads the alarm list into ComboBox25.
    ''' </summary>
    Private Sub RadioButton22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton22.CheckedChanged
        If ByHand = True Then
            ComboBox25.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox25, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            ComboBox25.SelectedIndex = 0

        End If

    End Sub
    ''' <summary>
    ''' RadioButton21 loads the function list into ComboBox25.
    ''' </summary>
    Private Sub RadioButton21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton21.CheckedChanged
        If ByHand = True Then
            ComboBox25.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox25, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            ComboBox25.SelectedIndex = 0

        End If

    End Sub
    ''' <summary>
    ''' RadioButton24 loads the alarm list into ComboBox35.
    ''' </summary>
    Private Sub RadioButton24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton24.CheckedChanged
        If ByHand = True Then
            ComboBox35.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox35, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            ComboBox35.SelectedIndex = 0

        End If

    End Sub
    ''' <summary>
    ''' RadioButton23 loads the function list into ComboBox35.
    ''' </summary>
    Private Sub RadioButton23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton23.CheckedChanged
        If ByHand = True Then
            ComboBox35.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox35, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
            ComboBox35.SelectedIndex = 0

        End If

    End Sub
    ''' <summary>
    ''' RadioButton26 loads the alarm arrays into ComboBox24 under the same ByHand guard, clear step
    ''' and selection of the first item.
    ''' </summary>
    Private Sub RadioButton26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton26.CheckedChanged
        If ByHand = True Then
            ComboBox24.Items.Clear()
            Common_HPM6_PPU.AddComboItem(ComboBox24, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
            ComboBox24.SelectedIndex = 0

        End If

    End Sub

End Class
