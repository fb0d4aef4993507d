' Shows and edits one page of settings stored in the shared BigConfig_1350, BigConfig_1150 and
' BigConfig_2400 lists, along with per-word check boxes that readLevel derives against
' BigConfig_5000 and BigConfig_5500. On load, the dropdowns are filled first, then Linguister and
' QXShow run, and then ReadValue copies the stored words into the controls. Values go back through
' WriteValue when the form closes, or when it is re-enabled with ReadValueFlag False. The
' readValueFailed field ties these paths together: ReadValue sets it when any assignment throws,
' and both write paths then skip WriteValue, so a partly loaded page is not saved.
Partial Public Class Frm_Load
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Cleared at the start of each ReadValue and set by its catch. While it is True, closing or
    ''' re-enabling the form does not call WriteValue.
    ''' </summary>
    Private readValueFailed As Boolean

#Region "界面函数"
    ''' <summary>
    ''' Dropdown items must be added before ReadValue runs, because SelectedIndex can only point at
    ''' an existing item. An index past the list throws, and the catch in ReadValue then skips every
    ''' assignment after it and reports the failure. The action lists take the low byte of each packed word and the range
    ''' lists take the high byte.
    ''' </summary>
    Private Sub Frm_Load_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddComboItem(ComboBox6, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        AddComboItem(ComboBox2, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        AddComboItem(ComboBox4, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        AddComboItem(ComboBox8, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        AddComboItem(ComboBox10, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        AddComboItem(ComboBox12, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        AddComboItem(ComboBox5, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)
        AddComboItem(ComboBox1, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)
        AddComboItem(ComboBox3, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)
        AddComboItem(ComboBox7, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)
        AddComboItem(ComboBox9, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)
        AddComboItem(ComboBox11, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)

        Linguister()

        QXShow(Panel2, Panel10, Panel11)


        ' ReadValue catches its own errors, so a failure here only sets readValueFailed and shows
        ' a message, and the form still opens.
        ReadValue()
    End Sub

    ''' <summary>
    ''' Values are saved on every close, whatever the close reason, since the handler checks neither
    ''' CloseReason nor Cancel, unless the last ReadValue failed.
    ''' </summary>
    Private Sub Frm_Load_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Controls after a failing line still hold their designer or earlier values, so skipping
        ' the write keeps those values out of the config.
        If Not readValueFailed Then WriteValue()
    End Sub

    ''' <summary>
    ''' Only a change to enabled does anything. ReadValueFlag picks the direction: True reloads the
    ''' controls from the stored config, and False writes the current control values back into it,
    ''' unless the last ReadValue failed.
    ''' </summary>
    Private Sub Frm_Load_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled = True Then
            ' Runs before the branch, so the panels are set up on every re-enable, whether the
            ' page then reloads, writes back or does neither.
            QXShow(Panel2, Panel10, Panel11)
            ' ReadValueFlag is shared state set outside this method, and ReadValue's catch sets it
            ' False. After a failed read, the next re-enable therefore takes the write branch,
            ' where readValueFailed blocks the write.
            If ReadValueFlag = True Then
                ReadValue()
            ElseIf Not readValueFailed Then
                WriteValue()
            End If
        End If
    End Sub
#End Region

#Region "界面中数据读取"

    ''' <summary>
    ''' All assignments run top to bottom inside one Try. If any line fails, that control and every
    ''' later one keep their previous values, so the failure is reported and WriteValue is skipped
    ''' until a later ReadValue succeeds.
    ''' </summary>
    Private Sub ReadValue()
        ' Cleared first, so one successful reload lifts the write block left by an earlier
        ' failure.
        readValueFailed = False
        Try

            ' Each stored word gets two check boxes. readLevel is called with the same list and
            ' index once against BigConfig_5000 and once against BigConfig_5500. The last argument
            ' is fixed per source list: 24 for BigConfig_1350, 11 for BigConfig_1150 and 95 for
            ' BigConfig_2400. In this first run, the higher-numbered box of each pair takes
            ' BigConfig_5000.
            CheckBox21.Checked = readLevel(BigConfig_1350, 0, BigConfig_5000, 24)
            CheckBox20.Checked = readLevel(BigConfig_1350, 0, BigConfig_5500, 24)
            CheckBox23.Checked = readLevel(BigConfig_1350, 1, BigConfig_5000, 24)
            CheckBox22.Checked = readLevel(BigConfig_1350, 1, BigConfig_5500, 24)
            CheckBox25.Checked = readLevel(BigConfig_1350, 2, BigConfig_5000, 24)
            CheckBox24.Checked = readLevel(BigConfig_1350, 2, BigConfig_5500, 24)
            CheckBox27.Checked = readLevel(BigConfig_1350, 3, BigConfig_5000, 24)
            CheckBox26.Checked = readLevel(BigConfig_1350, 3, BigConfig_5500, 24)
            CheckBox29.Checked = readLevel(BigConfig_1350, 189, BigConfig_5000, 24)
            CheckBox28.Checked = readLevel(BigConfig_1350, 189, BigConfig_5500, 24)
            CheckBox31.Checked = readLevel(BigConfig_1350, 190, BigConfig_5000, 24)
            CheckBox30.Checked = readLevel(BigConfig_1350, 190, BigConfig_5500, 24)
            CheckBox33.Checked = readLevel(BigConfig_1350, 191, BigConfig_5000, 24)
            CheckBox32.Checked = readLevel(BigConfig_1350, 191, BigConfig_5500, 24)
            CheckBox35.Checked = readLevel(BigConfig_1350, 195, BigConfig_5000, 24)
            CheckBox34.Checked = readLevel(BigConfig_1350, 195, BigConfig_5500, 24)
            CheckBox37.Checked = readLevel(BigConfig_1350, 196, BigConfig_5000, 24)
            CheckBox36.Checked = readLevel(BigConfig_1350, 196, BigConfig_5500, 24)
            CheckBox59.Checked = readLevel(BigConfig_1350, 197, BigConfig_5000, 24)
            CheckBox58.Checked = readLevel(BigConfig_1350, 197, BigConfig_5500, 24)
            CheckBox61.Checked = readLevel(BigConfig_1350, 198, BigConfig_5000, 24)
            CheckBox60.Checked = readLevel(BigConfig_1350, 198, BigConfig_5500, 24)

            ' Indices 199, 200, 192, 75, 80 and 4 follow 198 here. This matches the order of the
            ' edit boxes and groups filled further down, not numeric order.
            CheckBox53.Checked = readLevel(BigConfig_1350, 199, BigConfig_5000, 24)
            CheckBox52.Checked = readLevel(BigConfig_1350, 199, BigConfig_5500, 24)
            CheckBox55.Checked = readLevel(BigConfig_1350, 200, BigConfig_5000, 24)
            CheckBox54.Checked = readLevel(BigConfig_1350, 200, BigConfig_5500, 24)

            CheckBox51.Checked = readLevel(BigConfig_1350, 192, BigConfig_5000, 24)
            CheckBox50.Checked = readLevel(BigConfig_1350, 192, BigConfig_5500, 24)

            CheckBox47.Checked = readLevel(BigConfig_1350, 75, BigConfig_5000, 24)
            CheckBox46.Checked = readLevel(BigConfig_1350, 75, BigConfig_5500, 24)
            CheckBox49.Checked = readLevel(BigConfig_1350, 80, BigConfig_5000, 24)
            CheckBox48.Checked = readLevel(BigConfig_1350, 80, BigConfig_5500, 24)
            CheckBox57.Checked = readLevel(BigConfig_1350, 4, BigConfig_5000, 24)
            CheckBox56.Checked = readLevel(BigConfig_1350, 4, BigConfig_5500, 24)

            ' Here the pairing flips: the lower-numbered boxes (38, 40, 42, 44) take
            ' BigConfig_5000. Indices 201, 206, 211 and 216 are the flag words that start the
            ' groups read below.
            CheckBox38.Checked = readLevel(BigConfig_1350, 201, BigConfig_5000, 24)
            CheckBox39.Checked = readLevel(BigConfig_1350, 201, BigConfig_5500, 24)
            CheckBox40.Checked = readLevel(BigConfig_1350, 206, BigConfig_5000, 24)
            CheckBox41.Checked = readLevel(BigConfig_1350, 206, BigConfig_5500, 24)

            CheckBox42.Checked = readLevel(BigConfig_1350, 211, BigConfig_5000, 24)
            CheckBox43.Checked = readLevel(BigConfig_1350, 211, BigConfig_5500, 24)
            CheckBox44.Checked = readLevel(BigConfig_1350, 216, BigConfig_5000, 24)
            CheckBox45.Checked = readLevel(BigConfig_1350, 216, BigConfig_5500, 24)


            CheckBox62.Checked = readLevel(BigConfig_1150, 120, BigConfig_5000, 11)
            CheckBox63.Checked = readLevel(BigConfig_1150, 120, BigConfig_5500, 11)

            ' Three words of BigConfig_2400 give six boxes: 64 to 66 against BigConfig_5000 and 68
            ' to 70 against BigConfig_5500. CheckBox67 is not part of this set and is filled from
            ' BigConfig_1150 at the end.
            CheckBox64.Checked = readLevel(BigConfig_2400, 143, BigConfig_5000, 95)
            CheckBox65.Checked = readLevel(BigConfig_2400, 144, BigConfig_5000, 95)
            CheckBox66.Checked = readLevel(BigConfig_2400, 145, BigConfig_5000, 95)
            CheckBox68.Checked = readLevel(BigConfig_2400, 143, BigConfig_5500, 95)
            CheckBox69.Checked = readLevel(BigConfig_2400, 144, BigConfig_5500, 95)
            CheckBox70.Checked = readLevel(BigConfig_2400, 145, BigConfig_5500, 95)

            ' The raw IndataValue goes straight into each edit control, with no scaling or range
            ' check here. Control numbers do not follow index order; for example, index 4 lands in
            ' EditConfig_31 below.
            EditConfig_0.CValue = BigConfig_1350.ConfigList(0).IndataValue
            EditConfig_1.CValue = BigConfig_1350.ConfigList(1).IndataValue
            EditConfig_2.CValue = BigConfig_1350.ConfigList(2).IndataValue
            EditConfig_3.CValue = BigConfig_1350.ConfigList(3).IndataValue

            EditConfig_4.CValue = BigConfig_1350.ConfigList(189).IndataValue
            EditConfig_5.CValue = BigConfig_1350.ConfigList(190).IndataValue
            EditConfig_28.CValue = BigConfig_1350.ConfigList(191).IndataValue
            EditConfig_6.CValue = BigConfig_1350.ConfigList(195).IndataValue
            EditConfig_7.CValue = BigConfig_1350.ConfigList(196).IndataValue

            EditConfig_32.CValue = BigConfig_1350.ConfigList(197).IndataValue
            EditConfig_33.CValue = BigConfig_1350.ConfigList(198).IndataValue

            EditConfig_29.CValue = BigConfig_1350.ConfigList(199).IndataValue
            EditConfig_30.CValue = BigConfig_1350.ConfigList(200).IndataValue
            EditConfig_31.CValue = BigConfig_1350.ConfigList(4).IndataValue

            ' Checked only when the word is exactly 1; 0, 2 or any other value leaves it
            ' unchecked.
            CheckBox3.Checked = IIf(BigConfig_1350.ConfigList(192).IndataValue = 1, True, False)
            EditConfig_9.CValue = BigConfig_1350.ConfigList(193).IndataValue
            EditConfig_8.CValue = BigConfig_1350.ConfigList(194).IndataValue


            ' getEnableInfo splits word 75 into three flags at positions 0, 1 and 2. The box names
            ' run 14, 16, 15, so position 1 is CheckBox16, not CheckBox15. The same five-word
            ' layout repeats at 80, 201, 206, 211 and 216: a flags word, three values, then one
            ' packed dropdown word.
            CheckBox14.Checked = getEnableInfo(BigConfig_1350.ConfigList(75).IndataValue, 0)
            CheckBox16.Checked = getEnableInfo(BigConfig_1350.ConfigList(75).IndataValue, 1)
            CheckBox15.Checked = getEnableInfo(BigConfig_1350.ConfigList(75).IndataValue, 2)

            ' The three values do not follow control order: 76 goes to EditConfig_24, 77 to
            ' EditConfig_22 and 78 to EditConfig_23. Every later group follows the same shape.
            EditConfig_24.CValue = BigConfig_1350.ConfigList(76).IndataValue
            EditConfig_22.CValue = BigConfig_1350.ConfigList(77).IndataValue
            EditConfig_23.CValue = BigConfig_1350.ConfigList(78).IndataValue
            ' Word 79 packs two indices. For a value of 515, 515 Mod 256 = 3 selects item 3 of
            ' ComboBox10, and 515 >> 8 = 2 selects item 2 of ComboBox9. Each index must be -1 (no
            ' selection) or below the item count added in Frm_Load_Load; anything else throws and
            ' ends the read here.
            ComboBox10.SelectedIndex = BigConfig_1350.ConfigList(79).IndataValue Mod 256
            ComboBox9.SelectedIndex = BigConfig_1350.ConfigList(79).IndataValue >> 8

            CheckBox17.Checked = getEnableInfo(BigConfig_1350.ConfigList(80).IndataValue, 0)
            CheckBox19.Checked = getEnableInfo(BigConfig_1350.ConfigList(80).IndataValue, 1)
            CheckBox18.Checked = getEnableInfo(BigConfig_1350.ConfigList(80).IndataValue, 2)
            EditConfig_27.CValue = BigConfig_1350.ConfigList(81).IndataValue
            EditConfig_25.CValue = BigConfig_1350.ConfigList(82).IndataValue
            EditConfig_26.CValue = BigConfig_1350.ConfigList(83).IndataValue
            ComboBox12.SelectedIndex = BigConfig_1350.ConfigList(84).IndataValue Mod 256
            ComboBox11.SelectedIndex = BigConfig_1350.ConfigList(84).IndataValue >> 8

            ' The groups at 201, 206, 211 and 216 step by five words. Their dropdown words 205,
            ' 210, 215 and 220 feed ComboBox2/1, 4/3, 6/5 and 8/7, with the low byte always going
            ' to the even-numbered box, as at 79 and 84.
            CheckBox1.Checked = getEnableInfo(BigConfig_1350.ConfigList(201).IndataValue, 0)
            CheckBox4.Checked = getEnableInfo(BigConfig_1350.ConfigList(201).IndataValue, 1)
            CheckBox2.Checked = getEnableInfo(BigConfig_1350.ConfigList(201).IndataValue, 2)
            EditConfig_12.CValue = BigConfig_1350.ConfigList(202).IndataValue
            EditConfig_10.CValue = BigConfig_1350.ConfigList(203).IndataValue
            EditConfig_11.CValue = BigConfig_1350.ConfigList(204).IndataValue
            ComboBox2.SelectedIndex = BigConfig_1350.ConfigList(205).IndataValue Mod 256
            ComboBox1.SelectedIndex = BigConfig_1350.ConfigList(205).IndataValue >> 8

            CheckBox5.Checked = getEnableInfo(BigConfig_1350.ConfigList(206).IndataValue, 0)
            CheckBox7.Checked = getEnableInfo(BigConfig_1350.ConfigList(206).IndataValue, 1)
            CheckBox6.Checked = getEnableInfo(BigConfig_1350.ConfigList(206).IndataValue, 2)
            EditConfig_15.CValue = BigConfig_1350.ConfigList(207).IndataValue
            EditConfig_13.CValue = BigConfig_1350.ConfigList(208).IndataValue
            EditConfig_14.CValue = BigConfig_1350.ConfigList(209).IndataValue
            ComboBox4.SelectedIndex = BigConfig_1350.ConfigList(210).IndataValue Mod 256
            ComboBox3.SelectedIndex = BigConfig_1350.ConfigList(210).IndataValue >> 8

            CheckBox8.Checked = getEnableInfo(BigConfig_1350.ConfigList(211).IndataValue, 0)
            CheckBox10.Checked = getEnableInfo(BigConfig_1350.ConfigList(211).IndataValue, 1)
            CheckBox9.Checked = getEnableInfo(BigConfig_1350.ConfigList(211).IndataValue, 2)
            EditConfig_18.CValue = BigConfig_1350.ConfigList(212).IndataValue
            EditConfig_16.CValue = BigConfig_1350.ConfigList(213).IndataValue
            EditConfig_17.CValue = BigConfig_1350.ConfigList(214).IndataValue
            ComboBox6.SelectedIndex = BigConfig_1350.ConfigList(215).IndataValue Mod 256
            ComboBox5.SelectedIndex = BigConfig_1350.ConfigList(215).IndataValue >> 8

            CheckBox11.Checked = getEnableInfo(BigConfig_1350.ConfigList(216).IndataValue, 0)
            CheckBox13.Checked = getEnableInfo(BigConfig_1350.ConfigList(216).IndataValue, 1)
            CheckBox12.Checked = getEnableInfo(BigConfig_1350.ConfigList(216).IndataValue, 2)
            EditConfig_21.CValue = BigConfig_1350.ConfigList(217).IndataValue
            EditConfig_19.CValue = BigConfig_1350.ConfigList(218).IndataValue
            EditConfig_20.CValue = BigConfig_1350.ConfigList(219).IndataValue
            ComboBox8.SelectedIndex = BigConfig_1350.ConfigList(220).IndataValue Mod 256
            ComboBox7.SelectedIndex = BigConfig_1350.ConfigList(220).IndataValue >> 8

            ' Uses the same exact-1 test as CheckBox3, on the BigConfig_1150 word whose readLevel
            ' boxes are CheckBox62 and CheckBox63.
            CheckBox67.Checked = IIf(BigConfig_1150.ConfigList(120).IndataValue = 1, True, False)
            ' These last three edits show the BigConfig_2400 words from which CheckBox64 to
            ' CheckBox70 are derived.
            EditConfig_34.CValue = BigConfig_2400.ConfigList(143).IndataValue
            EditConfig_35.CValue = BigConfig_2400.ConfigList(144).IndataValue
            EditConfig_36.CValue = BigConfig_2400.ConfigList(145).IndataValue
        Catch ex As Exception
            ' Set before the message, so the flag is already in place when closing the box
            ' re-enables the form.
            readValueFailed = True
            ' The reload ends here: under Mono, closing the box enables the page again,
            ' which would read and fail again without end.
            ReadValueFlag = False
            ' The message names only the form title, not the failing control or index.
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try

    End Sub

#End Region

End Class
