' Loads, shows and saves a set of protection settings on a Windows form. On load it fills twelve
' combo boxes with one set of three item lists and twelve others with a second set. It then runs
' Linguister, passes three panels to Common_HPM6_PPU.QXShow and calls ReadValue. Each time the
' form becomes enabled again it repeats the QXShow call and, depending on
' Define_HPM6_PPU.ReadValueFlag, calls either ReadValue or WriteValue. Closing the form always
' calls WriteValue.
Partial Public Class Frm_PowerProt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls below are declared WithEvents so that methods can attach to their events with
    ''' Handles clauses; ComboBox13 to ComboBox24 among them are filled by the Load handler.
    ''' </summary>
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox15 As UserControl.MyCombobox
    Friend WithEvents ComboBox16 As UserControl.MyCombobox
    Friend WithEvents ComboBox13 As UserControl.MyCombobox
    Friend WithEvents ComboBox14 As UserControl.MyCombobox
    Friend WithEvents ComboBox19 As UserControl.MyCombobox
    Friend WithEvents ComboBox20 As UserControl.MyCombobox
    Friend WithEvents ComboBox17 As UserControl.MyCombobox
    Friend WithEvents ComboBox18 As UserControl.MyCombobox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_31 As UserControl.EditConfig_
    Friend WithEvents ComboBox21 As UserControl.MyCombobox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBox22 As UserControl.MyCombobox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_32 As UserControl.EditConfig_
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_33 As UserControl.EditConfig_
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_34 As UserControl.EditConfig_
    Friend WithEvents ComboBox23 As UserControl.MyCombobox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ComboBox24 As UserControl.MyCombobox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_35 As UserControl.EditConfig_
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_36 As UserControl.EditConfig_
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox58 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox59 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Runs once when the form first loads. The combo lists are filled before Linguister, QXShow
    ''' and ReadValue run, so every box already holds its items by the time ReadValue is called.
    ''' </summary>
    Private Sub Frm_PowerProt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each AddComboItem call takes a combo box and three item lists passed side by side. This
        ' group gets the ActionAlarm lists: ComboBox1, ComboBox4 and every even-numbered box from
        ' 6 to 24, twelve boxes in all.
        Common_HPM6_PPU.AddComboItem(ComboBox1, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        Common_HPM6_PPU.AddComboItem(ComboBox4, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        Common_HPM6_PPU.AddComboItem(ComboBox6, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        Common_HPM6_PPU.AddComboItem(ComboBox8, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        Common_HPM6_PPU.AddComboItem(ComboBox10, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        Common_HPM6_PPU.AddComboItem(ComboBox12, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        Common_HPM6_PPU.AddComboItem(ComboBox14, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        Common_HPM6_PPU.AddComboItem(ComboBox16, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        Common_HPM6_PPU.AddComboItem(ComboBox18, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        Common_HPM6_PPU.AddComboItem(ComboBox20, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        Common_HPM6_PPU.AddComboItem(ComboBox22, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)
        Common_HPM6_PPU.AddComboItem(ComboBox24, ParaSet_HPM6_PPU.ActionAlarm_C, ParaSet_HPM6_PPU.ActionAlarm_TW, ParaSet_HPM6_PPU.ActionAlarm_E)

        ' The other twelve boxes get the ActionAlarmRange lists: ComboBox2, ComboBox3 and every
        ' odd-numbered box from 5 to 23. Because boxes 1 to 4 do not follow the even/odd split,
        ' check these two groups directly before adding a box to either one.
        Common_HPM6_PPU.AddComboItem(ComboBox2, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)
        Common_HPM6_PPU.AddComboItem(ComboBox3, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)
        Common_HPM6_PPU.AddComboItem(ComboBox5, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)
        Common_HPM6_PPU.AddComboItem(ComboBox7, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)
        Common_HPM6_PPU.AddComboItem(ComboBox9, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)
        Common_HPM6_PPU.AddComboItem(ComboBox11, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)
        Common_HPM6_PPU.AddComboItem(ComboBox13, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)
        Common_HPM6_PPU.AddComboItem(ComboBox15, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)
        Common_HPM6_PPU.AddComboItem(ComboBox17, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)
        Common_HPM6_PPU.AddComboItem(ComboBox19, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)
        Common_HPM6_PPU.AddComboItem(ComboBox21, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)
        Common_HPM6_PPU.AddComboItem(ComboBox23, ParaSet_HPM6_PPU.ActionAlarmRange_C, ParaSet_HPM6_PPU.ActionAlarmRange_TW, ParaSet_HPM6_PPU.ActionAlarmRange_E)

        ' Linguister runs only here at load, while the QXShow call on the same three panels is
        ' repeated in EnabledChanged before any read or write.
        Linguister()
        Common_HPM6_PPU.QXShow(Panel3, Panel9, Panel10)
        ReadValue()
    End Sub
    ''' <summary>
    ''' EnabledChanged fires on both enabling and disabling. The If restricts the work to the moment
    ''' the form becomes enabled, so disabling the form does nothing here.
    ''' </summary>
    Private Sub Frm_PowerProt_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            Common_HPM6_PPU.QXShow(Panel3, Panel9, Panel10)
            ' The flag is checked on each re-enable, so whichever value the shared flag holds at
            ' that moment decides the direction: True calls ReadValue, False calls WriteValue.
            If Define_HPM6_PPU.ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' WriteValue runs on every close request while the form still exists. The handler never sets
    ''' e.Cancel, so this code never stops the form from closing.
    ''' </summary>
    Private Sub Frm_PowerProt_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue()
    End Sub

End Class
