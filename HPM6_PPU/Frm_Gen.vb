' Shows one page of settings held in BigConfig_1150 and keeps it in step with the form's controls.
' On load the combo boxes are filled, then Linguister and QXShow run, and ReadValue copies each
' ConfigList entry into a check box, numeric editor or combo selection. Closing the form, or
' re-enabling it while ReadValueFlag is clear, sends the control values back through WriteValue;
' re-enabling while that flag is set reloads the controls instead. The readValueFailed field ties
' these paths together, so a failed read blocks every write until a later read succeeds.
Imports System.Windows.Forms

Partial Public Class Frm_Gen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckBox63 to CheckBox66 receive the readLevel results for entries 121 and 126, and
    ''' CheckBox4 shows whether entry 109 equals 1.
    ''' </summary>
    Friend WithEvents CheckBox66 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox65 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Cleared at the start of ReadValue and set in its Catch; FormClosing and EnabledChanged test
    ''' it before WriteValue, so controls left half-filled by a failed read are not written back.
    ''' </summary>
    Private readValueFailed As Boolean

    ''' <summary>
    ''' The combo boxes get their items before ReadValue runs, because setting SelectedIndex to a
    ''' position beyond a combo's item count throws and would send ReadValue to its Catch.
    ''' </summary>
    Private Sub Frm_Gen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddComboItem(ComboBox3, MainsType_C, MainsType_TW, MainsType_E)
        ' The ActionAlarm lists go to the combos that ReadValue fills from the low byte of a
        ' packed entry, and the ActionAlarmRange lists go to those filled from the high byte; a
        ' list change must keep that pairing.
        AddComboItem(ComboBox2, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(ComboBox10, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        ' ComboBox4 gets the same list in all three positions, so its items do not depend on which
        ' of the three AddComboItem uses.
        AddComboItem(ComboBox4, XiangXuSelect_C, XiangXuSelect_C, XiangXuSelect_C)
        AddComboItem(ComboBox6, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(ComboBox8, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(ComboBox12, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(ComboBox14, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(ComboBox5, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(ComboBox7, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(ComboBox9, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(ComboBox1, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(ComboBox11, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(ComboBox13, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(ComboBox16, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(ComboBox18, ActionAlarm_C, ActionAlarm_TW, ActionAlarm_E)
        AddComboItem(ComboBox15, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)
        AddComboItem(ComboBox17, ActionAlarmRange_C, ActionAlarmRange_TW, ActionAlarmRange_E)

        Linguister()
        QXShow(Panel2, Panel10, Panel11)
        ReadValue()
    End Sub
    Private Sub Frm_Gen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing writes the current control values back, whether or not anything was
        ' edited, unless the last ReadValue failed.
        If Not readValueFailed Then WriteValue()
    End Sub
    Private Sub Frm_Gen_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            QXShow(Panel2, Panel10, Panel11)
            ' This runs only when the form is re-enabled. ReadValueFlag picks the direction: when
            ' set, the controls are reloaded from BigConfig_1150; otherwise the controls are
            ' pushed back through WriteValue, unless the last ReadValue failed.
            If ReadValueFlag Then
                ReadValue()
            ElseIf Not readValueFailed Then
                WriteValue()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each line names its ConfigList entry by index, and the index order does not follow the
    ''' control numbering (entries 6, 7 and 8 feed EditConfig_9, EditConfig_22 and EditConfig_23). A
    ''' change must therefore follow the index, not the control's name.
    ''' </summary>
    Private Sub ReadValue()
        ' Any exception, such as a list index outside a combo's items, jumps to the Catch.
        ' Every control after the failing line then keeps its previous value, so the failure is
        ' reported and WriteValue is skipped until a later ReadValue succeeds.
        readValueFailed = False
        Try
            ' Each entry index is read twice with the same last argument 11, once against
            ' BigConfig_5000 and once against BigConfig_5500. The two boxes of a pair differ only
            ' in that second config.
            Me.CheckBox20.Checked = readLevel(BigConfig_1150, 0, BigConfig_5000, 11)
            Me.CheckBox19.Checked = readLevel(BigConfig_1150, 0, BigConfig_5500, 11)
            Me.CheckBox16.Checked = readLevel(BigConfig_1150, 1, BigConfig_5000, 11)
            Me.CheckBox15.Checked = readLevel(BigConfig_1150, 1, BigConfig_5500, 11)
            Me.CheckBox18.Checked = readLevel(BigConfig_1150, 2, BigConfig_5000, 11)
            Me.CheckBox17.Checked = readLevel(BigConfig_1150, 2, BigConfig_5500, 11)
            Me.CheckBox52.Checked = readLevel(BigConfig_1150, 3, BigConfig_5000, 11)
            Me.CheckBox51.Checked = readLevel(BigConfig_1150, 3, BigConfig_5500, 11)
            Me.CheckBox22.Checked = readLevel(BigConfig_1150, 4, BigConfig_5000, 11)
            Me.CheckBox21.Checked = readLevel(BigConfig_1150, 4, BigConfig_5500, 11)
            Me.CheckBox24.Checked = readLevel(BigConfig_1150, 5, BigConfig_5000, 11)
            Me.CheckBox23.Checked = readLevel(BigConfig_1150, 5, BigConfig_5500, 11)
            Me.CheckBox26.Checked = readLevel(BigConfig_1150, 6, BigConfig_5000, 11)
            Me.CheckBox25.Checked = readLevel(BigConfig_1150, 6, BigConfig_5500, 11)
            Me.CheckBox54.Checked = readLevel(BigConfig_1150, 7, BigConfig_5000, 11)
            Me.CheckBox53.Checked = readLevel(BigConfig_1150, 7, BigConfig_5500, 11)
            Me.CheckBox56.Checked = readLevel(BigConfig_1150, 8, BigConfig_5000, 11)
            Me.CheckBox55.Checked = readLevel(BigConfig_1150, 8, BigConfig_5500, 11)
            Me.CheckBox28.Checked = readLevel(BigConfig_1150, 9, BigConfig_5000, 11)
            Me.CheckBox27.Checked = readLevel(BigConfig_1150, 9, BigConfig_5500, 11)
            ' Below, the indices are the entries whose enable bits are read further down (102,
            ' 105, 110, 115, 92, 97, 121, 126), plus 108 and 109.
            Me.CheckBox30.Checked = readLevel(BigConfig_1150, 102, BigConfig_5000, 11)
            Me.CheckBox29.Checked = readLevel(BigConfig_1150, 102, BigConfig_5500, 11)
            Me.CheckBox32.Checked = readLevel(BigConfig_1150, 105, BigConfig_5000, 11)
            Me.CheckBox31.Checked = readLevel(BigConfig_1150, 105, BigConfig_5500, 11)
            Me.CheckBox34.Checked = readLevel(BigConfig_1150, 108, BigConfig_5000, 11)
            Me.CheckBox33.Checked = readLevel(BigConfig_1150, 108, BigConfig_5500, 11)
            Me.CheckBox36.Checked = readLevel(BigConfig_1150, 109, BigConfig_5000, 11)
            Me.CheckBox35.Checked = readLevel(BigConfig_1150, 109, BigConfig_5500, 11)
            Me.CheckBox38.Checked = readLevel(BigConfig_1150, 110, BigConfig_5000, 11)
            Me.CheckBox37.Checked = readLevel(BigConfig_1150, 110, BigConfig_5500, 11)
            ' Here the lower-numbered box takes BigConfig_5000, the reverse of the pairs above.
            ' Pairing cannot be inferred from control numbers.
            Me.CheckBox39.Checked = readLevel(BigConfig_1150, 115, BigConfig_5000, 11)
            Me.CheckBox40.Checked = readLevel(BigConfig_1150, 115, BigConfig_5500, 11)
            Me.CheckBox48.Checked = readLevel(BigConfig_1150, 92, BigConfig_5000, 11)
            Me.CheckBox47.Checked = readLevel(BigConfig_1150, 92, BigConfig_5500, 11)
            Me.CheckBox50.Checked = readLevel(BigConfig_1150, 97, BigConfig_5000, 11)
            Me.CheckBox49.Checked = readLevel(BigConfig_1150, 97, BigConfig_5500, 11)

            Me.CheckBox63.Checked = readLevel(BigConfig_1150, 121, BigConfig_5000, 11)
            Me.CheckBox64.Checked = readLevel(BigConfig_1150, 121, BigConfig_5500, 11)
            Me.CheckBox65.Checked = readLevel(BigConfig_1150, 126, BigConfig_5000, 11)
            Me.CheckBox66.Checked = readLevel(BigConfig_1150, 126, BigConfig_5500, 11)

            ' Entry 0 is used directly as a list position. A value of -1 clears the selection;
            ' anything lower, or at or above ComboBox3's item count, throws.
            Me.ComboBox3.SelectedIndex = CInt(BigConfig_1150.ConfigList(0).IndataValue)
            Me.EditConfig_0.CValue = CLng(BigConfig_1150.ConfigList(1).IndataValue)
            Me.EditConfig_4.CValue = CLng(BigConfig_1150.ConfigList(2).IndataValue)
            Me.EditConfig_21.CValue = CLng(BigConfig_1150.ConfigList(3).IndataValue)
            Me.EditConfig_5.CValue = CLng(BigConfig_1150.ConfigList(4).IndataValue)
            Me.EditConfig_6.CValue = CLng(BigConfig_1150.ConfigList(5).IndataValue)
            Me.EditConfig_23.CValue = CLng(BigConfig_1150.ConfigList(8).IndataValue)
            Me.EditConfig_9.CValue = CLng(BigConfig_1150.ConfigList(6).IndataValue)
            Me.EditConfig_22.CValue = CLng(BigConfig_1150.ConfigList(7).IndataValue)
            ' Only a value of exactly 1 checks the box; 0, 2 or any other value leaves it
            ' unchecked. The same rule applies to CheckBox4 and entry 109.
            Me.CheckBox3.Checked = IIf(BigConfig_1150.ConfigList(9).IndataValue = 1, True, False)
            Me.EditConfig_8.CValue = CLng(BigConfig_1150.ConfigList(10).IndataValue)
            Me.EditConfig_7.CValue = CLng(BigConfig_1150.ConfigList(11).IndataValue)

            ' Entry 102 is split across three check boxes by calling getEnableInfo with positions
            ' 0, 1 and 2. The same three-box pattern repeats for entries 105, 110, 115, 92, 97,
            ' 121 and 126.
            Me.CheckBox1.Checked = getEnableInfo(BigConfig_1150.ConfigList(102).IndataValue, 0)
            Me.CheckBox11.Checked = getEnableInfo(BigConfig_1150.ConfigList(102).IndataValue, 1)
            Me.CheckBox2.Checked = getEnableInfo(BigConfig_1150.ConfigList(102).IndataValue, 2)
            Me.EditConfig_3.CValue = CLng(BigConfig_1150.ConfigList(103).IndataValue)
            ' Entry 104 carries two selections. Mod 256 gives the low byte for ComboBox2, and the
            ' shift by 8 gives the upper part for ComboBox1. For example, 770 gives 770 Mod 256 =
            ' 2 and 770 >> 8 = 3. A shifted value that is negative or above 65535 makes CUShort
            ' throw.
            Me.ComboBox2.SelectedIndex = CInt(BigConfig_1150.ConfigList(104).IndataValue Mod 256)
            Me.ComboBox1.SelectedIndex = CInt(CUShort(BigConfig_1150.ConfigList(104).IndataValue >> 8))
            ' Entries 105 to 107 repeat the 102 to 104 layout: enable positions, one number, then
            ' a packed pair of selections.
            Me.CheckBox12.Checked = getEnableInfo(BigConfig_1150.ConfigList(105).IndataValue, 0)
            Me.CheckBox14.Checked = getEnableInfo(BigConfig_1150.ConfigList(105).IndataValue, 1)
            Me.CheckBox13.Checked = getEnableInfo(BigConfig_1150.ConfigList(105).IndataValue, 2)
            Me.EditConfig_17.CValue = CLng(BigConfig_1150.ConfigList(106).IndataValue)
            Me.ComboBox10.SelectedIndex = CInt(BigConfig_1150.ConfigList(107).IndataValue Mod 256)
            Me.ComboBox9.SelectedIndex = CInt(CUShort(BigConfig_1150.ConfigList(107).IndataValue >> 8))
            Me.ComboBox4.SelectedIndex = CInt(BigConfig_1150.ConfigList(108).IndataValue)
            Me.CheckBox4.Checked = IIf(BigConfig_1150.ConfigList(109).IndataValue = 1, True, False)

            ' Entries 110 to 114 form one block: enable positions in 110, three numbers in 111 to
            ' 113, and packed selections in 114. The blocks at 115 to 119, 92 to 96, 97 to 101,
            ' 121 to 125 and 126 to 130 follow the same layout.
            Me.CheckBox5.Checked = getEnableInfo(BigConfig_1150.ConfigList(110).IndataValue, 0)
            Me.CheckBox7.Checked = getEnableInfo(BigConfig_1150.ConfigList(110).IndataValue, 1)
            Me.CheckBox6.Checked = getEnableInfo(BigConfig_1150.ConfigList(110).IndataValue, 2)
            Me.EditConfig_11.CValue = CLng(BigConfig_1150.ConfigList(111).IndataValue)
            Me.EditConfig_2.CValue = CLng(BigConfig_1150.ConfigList(112).IndataValue)
            Me.EditConfig_10.CValue = CLng(BigConfig_1150.ConfigList(113).IndataValue)
            Me.ComboBox6.SelectedIndex = CInt(BigConfig_1150.ConfigList(114).IndataValue Mod 256)
            Me.ComboBox5.SelectedIndex = CInt(CUShort(BigConfig_1150.ConfigList(114).IndataValue >> 8))
            Me.CheckBox8.Checked = getEnableInfo(BigConfig_1150.ConfigList(115).IndataValue, 0)
            Me.CheckBox10.Checked = getEnableInfo(BigConfig_1150.ConfigList(115).IndataValue, 1)
            Me.CheckBox9.Checked = getEnableInfo(BigConfig_1150.ConfigList(115).IndataValue, 2)
            Me.EditConfig_14.CValue = CLng(BigConfig_1150.ConfigList(116).IndataValue)
            Me.EditConfig_12.CValue = CLng(BigConfig_1150.ConfigList(117).IndataValue)
            Me.EditConfig_13.CValue = CLng(BigConfig_1150.ConfigList(118).IndataValue)
            Me.ComboBox8.SelectedIndex = CInt(BigConfig_1150.ConfigList(119).IndataValue Mod 256)
            Me.ComboBox7.SelectedIndex = CInt(CUShort(BigConfig_1150.ConfigList(119).IndataValue >> 8))
            Me.CheckBox41.Checked = getEnableInfo(BigConfig_1150.ConfigList(92).IndataValue, 0)
            Me.CheckBox43.Checked = getEnableInfo(BigConfig_1150.ConfigList(92).IndataValue, 1)
            Me.CheckBox42.Checked = getEnableInfo(BigConfig_1150.ConfigList(92).IndataValue, 2)
            Me.EditConfig_16.CValue = CLng(BigConfig_1150.ConfigList(93).IndataValue)
            Me.EditConfig_1.CValue = CLng(BigConfig_1150.ConfigList(94).IndataValue)
            Me.EditConfig_15.CValue = CLng(BigConfig_1150.ConfigList(95).IndataValue)
            Me.ComboBox12.SelectedIndex = CInt(BigConfig_1150.ConfigList(96).IndataValue Mod 256)
            Me.ComboBox11.SelectedIndex = CInt(CUShort(BigConfig_1150.ConfigList(96).IndataValue >> 8))
            Me.CheckBox44.Checked = getEnableInfo(BigConfig_1150.ConfigList(97).IndataValue, 0)
            Me.CheckBox46.Checked = getEnableInfo(BigConfig_1150.ConfigList(97).IndataValue, 1)
            Me.CheckBox45.Checked = getEnableInfo(BigConfig_1150.ConfigList(97).IndataValue, 2)
            Me.EditConfig_20.CValue = CLng(BigConfig_1150.ConfigList(98).IndataValue)
            Me.EditConfig_18.CValue = CLng(BigConfig_1150.ConfigList(99).IndataValue)
            Me.EditConfig_19.CValue = CLng(BigConfig_1150.ConfigList(100).IndataValue)
            Me.ComboBox14.SelectedIndex = CInt(BigConfig_1150.ConfigList(101).IndataValue Mod 256)
            Me.ComboBox13.SelectedIndex = CInt(CUShort(BigConfig_1150.ConfigList(101).IndataValue >> 8))
            ' Entries 121 and 126 are also read by readLevel for CheckBox63 to CheckBox66 above,
            ' so those boxes and the enable boxes here come from the same stored values.
            Me.CheckBox57.Checked = getEnableInfo(BigConfig_1150.ConfigList(121).IndataValue, 0)
            Me.CheckBox59.Checked = getEnableInfo(BigConfig_1150.ConfigList(121).IndataValue, 1)
            Me.CheckBox58.Checked = getEnableInfo(BigConfig_1150.ConfigList(121).IndataValue, 2)
            Me.EditConfig_26.CValue = CLng(BigConfig_1150.ConfigList(122).IndataValue)
            Me.EditConfig_24.CValue = CLng(BigConfig_1150.ConfigList(123).IndataValue)
            Me.EditConfig_25.CValue = CLng(BigConfig_1150.ConfigList(124).IndataValue)
            Me.ComboBox16.SelectedIndex = CInt(BigConfig_1150.ConfigList(125).IndataValue Mod 256)
            Me.ComboBox15.SelectedIndex = CInt(CUShort(BigConfig_1150.ConfigList(125).IndataValue >> 8))
            Me.CheckBox60.Checked = getEnableInfo(BigConfig_1150.ConfigList(126).IndataValue, 0)
            Me.CheckBox62.Checked = getEnableInfo(BigConfig_1150.ConfigList(126).IndataValue, 1)
            Me.CheckBox61.Checked = getEnableInfo(BigConfig_1150.ConfigList(126).IndataValue, 2)
            Me.EditConfig_29.CValue = CLng(BigConfig_1150.ConfigList(127).IndataValue)
            Me.EditConfig_27.CValue = CLng(BigConfig_1150.ConfigList(128).IndataValue)
            Me.EditConfig_28.CValue = CLng(BigConfig_1150.ConfigList(129).IndataValue)
            ' After this line a successful read has touched entries 0 to 11, 92 to 119 and 121 to
            ' 130. Entry 130 feeds the final pair of selections.
            Me.ComboBox18.SelectedIndex = CInt(BigConfig_1150.ConfigList(130).IndataValue Mod 256)
            Me.ComboBox17.SelectedIndex = CInt(CUShort(BigConfig_1150.ConfigList(130).IndataValue >> 8))

        Catch ex As Exception
            ' ReadValueFlag is cleared too, so the next re-enable takes the WriteValue branch,
            ' which this flag then blocks. The controls stay untouched until ReadValueFlag is set
            ' again and a read succeeds.
            readValueFailed = True
            ' The reload ends here: under Mono, closing the box enables the page again,
            ' which would read and fail again without end.
            ReadValueFlag = False
            ' The message includes the form's caption, so the failing page can be identified when
            ' several pages share this handling.
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

End Class
