' Copies the settings shown on this form into the shared Define_HPM6_PPU.BigConfig_1150
' configuration by writing each control's value into the IndataValue of a fixed ConfigList entry.
' When NorleNix.Common.UserQX equals 9, it first makes 40 Common_HPM6_PPU.writeLevel calls,
' passing each ConfigList index twice: once with BigConfig_5000 and once with BigConfig_5500, each
' time with a different checkbox state. It then fills the entries themselves. Numeric controls go
' in as their CValue or SelectedIndex, each trio of checkboxes is folded into one value by
' Common_HPM6_PPU.setEnableInfo, and each pair of combo boxes is packed into one integer. The
' indexes in the writeLevel calls are the first entry of each group filled afterwards, and each
' call's last argument equals how many consecutive entries that group fills.
Partial Public Class Frm_Gen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Within WriteValue, CheckBox15 to CheckBox40 and CheckBox47 to CheckBox56 are read only by
    ''' the writeLevel calls, so their state reaches nothing when UserQX is not 9.
    ''' </summary>
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The EditConfig_ controls are read through CValue and the MyCombobox controls through
    ''' SelectedIndex, and each value lands in exactly one ConfigList entry.
    ''' </summary>
    Friend WithEvents EditConfig_23 As UserControl.EditConfig_
    Friend WithEvents EditConfig_22 As UserControl.EditConfig_
    Friend WithEvents EditConfig_21 As UserControl.EditConfig_
    ''' <summary>
    ''' CheckBox44 to CheckBox46, EditConfig_18 to EditConfig_20 and ComboBox13/ComboBox14 together
    ''' fill entries 97 to 101.
    ''' </summary>
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_18 As UserControl.EditConfig_
    Friend WithEvents ComboBox13 As UserControl.MyCombobox
    Friend WithEvents ComboBox14 As UserControl.MyCombobox
    Friend WithEvents EditConfig_19 As UserControl.EditConfig_
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_20 As UserControl.EditConfig_
    ''' <summary>
    ''' CheckBox41 to CheckBox43, EditConfig_1, EditConfig_15, EditConfig_16 and
    ''' ComboBox11/ComboBox12 together fill entries 92 to 96.
    ''' </summary>
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_1 As UserControl.EditConfig_
    Friend WithEvents ComboBox11 As UserControl.MyCombobox
    Friend WithEvents ComboBox12 As UserControl.MyCombobox
    Friend WithEvents EditConfig_15 As UserControl.EditConfig_
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_16 As UserControl.EditConfig_
    ''' <summary>
    ''' CheckBox12 to CheckBox14, ComboBox9/ComboBox10 and EditConfig_17 together fill entries 105
    ''' to 107.
    ''' </summary>
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox9 As UserControl.MyCombobox
    Friend WithEvents ComboBox10 As UserControl.MyCombobox
    Friend WithEvents EditConfig_17 As UserControl.EditConfig_
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckBox1, CheckBox2, CheckBox11, ComboBox1/ComboBox2 and EditConfig_3 together fill entries
    ''' 102 to 104.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1 As UserControl.MyCombobox
    Friend WithEvents ComboBox2 As UserControl.MyCombobox
    Friend WithEvents EditConfig_3 As UserControl.EditConfig_
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckBox8 to CheckBox10, EditConfig_12 to EditConfig_14 and ComboBox7/ComboBox8 fill entries
    ''' 115 to 119, and the controls from CheckBox5 to EditConfig_11 below fill entries 110 to 114.
    ''' </summary>
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_12 As UserControl.EditConfig_
    Friend WithEvents ComboBox7 As UserControl.MyCombobox
    Friend WithEvents ComboBox8 As UserControl.MyCombobox
    Friend WithEvents EditConfig_13 As UserControl.EditConfig_
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_14 As UserControl.EditConfig_
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_2 As UserControl.EditConfig_
    Friend WithEvents ComboBox5 As UserControl.MyCombobox
    Friend WithEvents ComboBox6 As UserControl.MyCombobox
    Friend WithEvents EditConfig_10 As UserControl.EditConfig_
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_11 As UserControl.EditConfig_
    ''' <summary>
    ''' These single controls map one-to-one onto the low entries, for example ComboBox3 to entry 0,
    ''' EditConfig_0 to 1 and CheckBox3 to 9, with ComboBox4 going to entry 108.
    ''' </summary>
    Friend WithEvents ComboBox4 As UserControl.MyCombobox
    Friend WithEvents EditConfig_9 As UserControl.EditConfig_
    Friend WithEvents EditConfig_6 As UserControl.EditConfig_
    Friend WithEvents EditConfig_5 As UserControl.EditConfig_
    Friend WithEvents EditConfig_4 As UserControl.EditConfig_
    Friend WithEvents ComboBox3 As UserControl.MyCombobox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_7 As UserControl.EditConfig_
    Friend WithEvents EditConfig_8 As UserControl.EditConfig_
    Friend WithEvents EditConfig_0 As UserControl.EditConfig_
    ''' <summary>
    ''' CheckBox57 to CheckBox62, EditConfig_24 to EditConfig_29 and ComboBox15 to ComboBox18 fill
    ''' entries 121 to 130, in two groups of five.
    ''' </summary>
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_24 As UserControl.EditConfig_
    Friend WithEvents ComboBox15 As UserControl.MyCombobox
    Friend WithEvents ComboBox16 As UserControl.MyCombobox
    Friend WithEvents EditConfig_25 As UserControl.EditConfig_
    Friend WithEvents CheckBox58 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox59 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_26 As UserControl.EditConfig_
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_27 As UserControl.EditConfig_
    Friend WithEvents ComboBox17 As UserControl.MyCombobox
    Friend WithEvents ComboBox18 As UserControl.MyCombobox
    Friend WithEvents EditConfig_28 As UserControl.EditConfig_
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_29 As UserControl.EditConfig_

    ''' <summary>
    ''' The method takes no arguments and returns nothing. Its only output is the changed state of
    ''' BigConfig_1150 and whatever the writeLevel calls do with the values passed to them.
    ''' </summary>
    Private Sub WriteValue()
        ' Any exception is caught and discarded, so a failure part-way through leaves earlier
        ' entries already updated and skips every later step.
        Try
            ' The writeLevel block runs only for this one UserQX value; the ConfigList assignments
            ' after End If run for every user.
            If NorleNix.Common.UserQX = 9 Then
                ' Each index appears in two consecutive calls, first with BigConfig_5000 and then
                ' with BigConfig_5500, each with its own checkbox. The constant 11 is the same in
                ' every call. The last argument is 1 for indexes 0 to 8 because each of those
                ' entries is filled by a single control below.
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 0, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox20.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 0, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox19.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 1, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox16.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 1, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox15.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 2, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox18.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 2, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox17.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 3, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox52.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 3, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox51.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 4, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox22.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 4, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox21.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 5, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox24.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 5, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox23.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 6, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox26.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 6, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox25.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 7, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox54.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 7, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox53.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 8, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox56.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 8, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox55.Checked, 1)
                ' The count 3 matches the group that follows: index 9 starts entries 9, 10 and 11,
                ' 102 starts 102 to 104, and 105 starts 105 to 107.
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 9, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox28.Checked, 3)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 9, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox27.Checked, 3)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 102, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox30.Checked, 3)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 102, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox29.Checked, 3)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 105, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox32.Checked, 3)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 105, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox31.Checked, 3)
                ' Indexes 108 and 109 are single entries, one from ComboBox4 and one from a
                ' checkbox, hence the count 1.
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 108, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox34.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 108, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox33.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 109, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox36.Checked, 1)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 109, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox35.Checked, 1)
                ' The count 5 covers groups of five entries, for example 110 to 114 and 115 to
                ' 119. The same holds for 92, 97, 121 and 126 in the calls that follow.
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 110, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox38.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 110, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox37.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 115, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox39.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 115, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox40.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 92, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox48.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 92, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox47.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 97, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox50.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 97, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox49.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 121, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox63.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 121, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox64.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 126, Define_HPM6_PPU.BigConfig_5000, 11, CheckBox65.Checked, 5)
                Common_HPM6_PPU.writeLevel(Define_HPM6_PPU.BigConfig_1150, 126, Define_HPM6_PPU.BigConfig_5500, 11, CheckBox66.Checked, 5)

            End If

            ' The combo box position is stored as is, so entry 0 holds the zero-based
            ' SelectedIndex rather than the displayed text.
            Define_HPM6_PPU.BigConfig_1150.ConfigList(0).IndataValue = ComboBox3.SelectedIndex
            Define_HPM6_PPU.BigConfig_1150.ConfigList(1).IndataValue = EditConfig_0.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(2).IndataValue = EditConfig_4.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(3).IndataValue = EditConfig_21.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(4).IndataValue = EditConfig_5.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(5).IndataValue = EditConfig_6.CValue

            ' Entry 8 is assigned before entries 6 and 7. Each line writes a different entry, so
            ' the listing order does not change which value each entry receives.
            Define_HPM6_PPU.BigConfig_1150.ConfigList(8).IndataValue = EditConfig_23.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(6).IndataValue = EditConfig_9.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(7).IndataValue = EditConfig_22.CValue

            ' The checkbox becomes 1 when checked and 0 otherwise, stored through IIf. Entry 109
            ' below uses the same form.
            Define_HPM6_PPU.BigConfig_1150.ConfigList(9).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            Define_HPM6_PPU.BigConfig_1150.ConfigList(10).IndataValue = EditConfig_8.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(11).IndataValue = EditConfig_7.CValue

            ' setEnableInfo receives three booleans and its result fills the first entry of the
            ' group. The argument order here is CheckBox1, CheckBox11, CheckBox2, which does not
            ' follow the control numbering, so swapping controls changes which position each state
            ' takes.
            Define_HPM6_PPU.BigConfig_1150.ConfigList(102).IndataValue = Common_HPM6_PPU.setEnableInfo(CheckBox1.Checked, CheckBox11.Checked, CheckBox2.Checked)
            Define_HPM6_PPU.BigConfig_1150.ConfigList(103).IndataValue = EditConfig_3.CValue
            ' Two selections are packed into one integer, the first shifted left by 8 bits. For
            ' example, indexes 2 and 5 give 2*256+5 = 517. The second index is added, not masked,
            ' so the two parts stay separable only while it lies between 0 and 255.
            Define_HPM6_PPU.BigConfig_1150.ConfigList(104).IndataValue = (ComboBox1.SelectedIndex << 8) + ComboBox2.SelectedIndex

            ' This group's checkbox order is 12, 14, 13, matching the first-middle-last pattern of
            ' the group above, with the last checkbox passed second.
            Define_HPM6_PPU.BigConfig_1150.ConfigList(105).IndataValue = Common_HPM6_PPU.setEnableInfo(CheckBox12.Checked, CheckBox14.Checked, CheckBox13.Checked)
            Define_HPM6_PPU.BigConfig_1150.ConfigList(106).IndataValue = EditConfig_17.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(107).IndataValue = (ComboBox9.SelectedIndex << 8) + ComboBox10.SelectedIndex

            ' Entry 108 takes ComboBox4's zero-based position unpacked, unlike the paired combo
            ' boxes that share one entry.
            Define_HPM6_PPU.BigConfig_1150.ConfigList(108).IndataValue = ComboBox4.SelectedIndex
            Define_HPM6_PPU.BigConfig_1150.ConfigList(109).IndataValue = IIf(CheckBox4.Checked, 1, 0)

            ' This five-entry group follows a fixed layout: setEnableInfo result, three CValue
            ' entries, then a packed combo pair. The groups at 115, 92, 97, 121 and 126 repeat
            ' this layout.
            Define_HPM6_PPU.BigConfig_1150.ConfigList(110).IndataValue = Common_HPM6_PPU.setEnableInfo(CheckBox5.Checked, CheckBox7.Checked, CheckBox6.Checked)
            Define_HPM6_PPU.BigConfig_1150.ConfigList(111).IndataValue = EditConfig_11.CValue
            ' EditConfig_2 sits between EditConfig_11 and EditConfig_10 in entry order. The
            ' control numbers do not track entry positions, so go by the index when rewiring.
            Define_HPM6_PPU.BigConfig_1150.ConfigList(112).IndataValue = EditConfig_2.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(113).IndataValue = EditConfig_10.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(114).IndataValue = (ComboBox5.SelectedIndex << 8) + ComboBox6.SelectedIndex
            ' The second five-entry group starts at 115, directly after the packed value at 114,
            ' so entries 110 to 119 are filled without gaps.
            Define_HPM6_PPU.BigConfig_1150.ConfigList(115).IndataValue = Common_HPM6_PPU.setEnableInfo(CheckBox8.Checked, CheckBox10.Checked, CheckBox9.Checked)
            Define_HPM6_PPU.BigConfig_1150.ConfigList(116).IndataValue = EditConfig_14.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(117).IndataValue = EditConfig_12.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(118).IndataValue = EditConfig_13.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(119).IndataValue = (ComboBox7.SelectedIndex << 8) + ComboBox8.SelectedIndex
            ' Entries 92 to 101 form two more five-entry groups, filled after 110 to 119 even
            ' though their indexes are lower.
            Define_HPM6_PPU.BigConfig_1150.ConfigList(92).IndataValue = Common_HPM6_PPU.setEnableInfo(CheckBox41.Checked, CheckBox43.Checked, CheckBox42.Checked)
            Define_HPM6_PPU.BigConfig_1150.ConfigList(93).IndataValue = EditConfig_16.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(94).IndataValue = EditConfig_1.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(95).IndataValue = EditConfig_15.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(96).IndataValue = (ComboBox11.SelectedIndex << 8) + ComboBox12.SelectedIndex
            ' The checkbox order 44, 46, 45 keeps the same positions as the other groups: first
            ' control, highest-numbered, then middle.
            Define_HPM6_PPU.BigConfig_1150.ConfigList(97).IndataValue = Common_HPM6_PPU.setEnableInfo(CheckBox44.Checked, CheckBox46.Checked, CheckBox45.Checked)
            Define_HPM6_PPU.BigConfig_1150.ConfigList(98).IndataValue = EditConfig_20.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(99).IndataValue = EditConfig_18.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(100).IndataValue = EditConfig_19.CValue
            ' With ComboBox13 at 1 and ComboBox14 at 3, this entry becomes 1*256+3 = 259.
            Define_HPM6_PPU.BigConfig_1150.ConfigList(101).IndataValue = (ComboBox13.SelectedIndex << 8) + ComboBox14.SelectedIndex

            ' Entries 121 to 130 are the last two five-entry groups. Entry 120 is not assigned
            ' anywhere in this method.
            Define_HPM6_PPU.BigConfig_1150.ConfigList(121).IndataValue = Common_HPM6_PPU.setEnableInfo(CheckBox57.Checked, CheckBox59.Checked, CheckBox58.Checked)
            Define_HPM6_PPU.BigConfig_1150.ConfigList(122).IndataValue = EditConfig_26.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(123).IndataValue = EditConfig_24.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(124).IndataValue = EditConfig_25.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(125).IndataValue = (ComboBox15.SelectedIndex << 8) + ComboBox16.SelectedIndex
            ' The final group starts at 126, right after the packed value in entry 125.
            Define_HPM6_PPU.BigConfig_1150.ConfigList(126).IndataValue = Common_HPM6_PPU.setEnableInfo(CheckBox60.Checked, CheckBox62.Checked, CheckBox61.Checked)
            Define_HPM6_PPU.BigConfig_1150.ConfigList(127).IndataValue = EditConfig_29.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(128).IndataValue = EditConfig_27.CValue
            Define_HPM6_PPU.BigConfig_1150.ConfigList(129).IndataValue = EditConfig_28.CValue
            ' This packed pair is the last assignment. If nothing earlier threw, every entry
            ' listed above now reflects the form's current controls.
            Define_HPM6_PPU.BigConfig_1150.ConfigList(130).IndataValue = (ComboBox17.SelectedIndex << 8) + ComboBox18.SelectedIndex

        Catch ex As System.Exception

        End Try
    End Sub
End Class
