' Sets up the LA form. On load it picks one of two configuration blocks from DIN16Num, labels the
' sixteen rows, and gathers two sets of sixteen combo boxes into arrays. It then fills sixty-four
' boxes with the output, output-type, light and flash lists, applies language and panel layout,
' and reads values in. Later, each time the form becomes enabled again, ReadValueFlag chooses
' between ReadValue and WriteValue, and closing always writes. getContent rebuilds one combo box
' and its pair of radio buttons from the config entry of a given item, switching between the alarm
' list and the output list.
Imports NorleNix
Partial Public Class Frm_LA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Steps run in a fixed order: choose the config, set captions and arrays, fill the lists,
    ''' apply language and panels, and only then read values.
    ''' </summary>
    Private Sub Frm_LA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' DIN16Num 0 picks BigConfig_4400 with Ext1Led, and 1 picks BigConfig_4500 with Ext2Led.
        ' Any other value leaves ThisConfig and XQAdd as they already were, and everything below,
        ' ReadValue included, then works on that earlier config.
        If (DIN16Num = 0) Then
            ThisConfig = BigConfig_4400
            XQAdd = Config_UseConfig1.Ext1Led

        ElseIf (DIN16Num = 1) Then
            ThisConfig = BigConfig_4500
            XQAdd = Config_UseConfig1.Ext2Led

        End If

        ' Row captions are fixed text. Labels 1 to 8 read T7 to T14, and labels 9 to 16 read T16
        ' to T23. So label n reads T(n+6) up to n=8 and T(n+7) after that; LabelD9 gives 9+7 =
        ' T16.
        LabelD1.Text = "T7"
        LabelD2.Text = "T8"
        LabelD3.Text = "T9"
        LabelD4.Text = "T10"
        LabelD5.Text = "T11"
        LabelD6.Text = "T12"
        LabelD7.Text = "T13"
        LabelD8.Text = "T14"
        LabelD9.Text = "T16"
        LabelD10.Text = "T17"
        LabelD11.Text = "T18"
        LabelD12.Text = "T19"
        LabelD13.Text = "T20"
        LabelD14.Text = "T21"
        LabelD15.Text = "T22"
        LabelD16.Text = "T23"


        ' Each array holds sixteen boxes in the order written here, one per row label above, so a
        ' position in the array stands for the same row in both.
        combs1 = New ComboBox() {cboStr_1, cboStr_2, cboStr_3, cboStr_4, cboStr_5, cboStr_6, cboStr_7, cboStr_8, cboStr_9, cboStr_10, cboStr_11, cboStr_12, cboStr_13, cboStr_14, cboStr_15, cboStr_16}
        combs2 = New ComboBox() {ComboBox61, ComboBox62, ComboBox63, ComboBox64, ComboBox65, ComboBox66, ComboBox67, ComboBox68, ComboBox69, ComboBox70, ComboBox71, ComboBox72, ComboBox73, ComboBox74, ComboBox75, ComboBox76}

        ' Each group of sixteen calls hands one kind of list to sixteen boxes, passing its three
        ' variants _C, _TW and _E to AddComboItem. This first group fills its boxes with the
        ' Output lists.
        AddComboItem(ComboBox2, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
        AddComboItem(ComboBox4, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
        AddComboItem(ComboBox6, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
        AddComboItem(ComboBox8, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
        AddComboItem(ComboBox10, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
        AddComboItem(ComboBox12, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
        AddComboItem(ComboBox112, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
        AddComboItem(ComboBox115, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
        AddComboItem(ComboBox22, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
        AddComboItem(ComboBox36, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
        AddComboItem(ComboBox25, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
        AddComboItem(ComboBox35, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
        AddComboItem(ComboBox24, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
        AddComboItem(ComboBox31, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
        AddComboItem(ComboBox23, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
        AddComboItem(ComboBox33, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)

        ' These sixteen boxes get the OutputType lists, each sitting beside one of the Output
        ' boxes filled above.
        AddComboItem(ComboBox1, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox3, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox5, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox7, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox9, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox11, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox111, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox114, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox21, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox32, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox27, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox30, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox29, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox34, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox26, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)
        AddComboItem(ComboBox28, ParaSet_HPM6_PPU.OutputType_C, ParaSet_HPM6_PPU.OutputType_TW, ParaSet_HPM6_PPU.OutputType_E)

        ' These sixteen boxes receive the Light lists.
        AddComboItem(ComboBox13, ParaSet_HPM6_PPU.Light_C, ParaSet_HPM6_PPU.Light_TW, ParaSet_HPM6_PPU.Light_E)
        AddComboItem(ComboBox16, ParaSet_HPM6_PPU.Light_C, ParaSet_HPM6_PPU.Light_TW, ParaSet_HPM6_PPU.Light_E)
        AddComboItem(ComboBox18, ParaSet_HPM6_PPU.Light_C, ParaSet_HPM6_PPU.Light_TW, ParaSet_HPM6_PPU.Light_E)
        AddComboItem(ComboBox20, ParaSet_HPM6_PPU.Light_C, ParaSet_HPM6_PPU.Light_TW, ParaSet_HPM6_PPU.Light_E)
        AddComboItem(ComboBox38, ParaSet_HPM6_PPU.Light_C, ParaSet_HPM6_PPU.Light_TW, ParaSet_HPM6_PPU.Light_E)
        AddComboItem(ComboBox40, ParaSet_HPM6_PPU.Light_C, ParaSet_HPM6_PPU.Light_TW, ParaSet_HPM6_PPU.Light_E)
        AddComboItem(ComboBox42, ParaSet_HPM6_PPU.Light_C, ParaSet_HPM6_PPU.Light_TW, ParaSet_HPM6_PPU.Light_E)
        AddComboItem(ComboBox44, ParaSet_HPM6_PPU.Light_C, ParaSet_HPM6_PPU.Light_TW, ParaSet_HPM6_PPU.Light_E)
        AddComboItem(ComboBox60, ParaSet_HPM6_PPU.Light_C, ParaSet_HPM6_PPU.Light_TW, ParaSet_HPM6_PPU.Light_E)
        AddComboItem(ComboBox58, ParaSet_HPM6_PPU.Light_C, ParaSet_HPM6_PPU.Light_TW, ParaSet_HPM6_PPU.Light_E)
        AddComboItem(ComboBox56, ParaSet_HPM6_PPU.Light_C, ParaSet_HPM6_PPU.Light_TW, ParaSet_HPM6_PPU.Light_E)
        AddComboItem(ComboBox54, ParaSet_HPM6_PPU.Light_C, ParaSet_HPM6_PPU.Light_TW, ParaSet_HPM6_PPU.Light_E)
        AddComboItem(ComboBox52, ParaSet_HPM6_PPU.Light_C, ParaSet_HPM6_PPU.Light_TW, ParaSet_HPM6_PPU.Light_E)
        AddComboItem(ComboBox50, ParaSet_HPM6_PPU.Light_C, ParaSet_HPM6_PPU.Light_TW, ParaSet_HPM6_PPU.Light_E)
        AddComboItem(ComboBox48, ParaSet_HPM6_PPU.Light_C, ParaSet_HPM6_PPU.Light_TW, ParaSet_HPM6_PPU.Light_E)
        AddComboItem(ComboBox46, ParaSet_HPM6_PPU.Light_C, ParaSet_HPM6_PPU.Light_TW, ParaSet_HPM6_PPU.Light_E)

        ' These sixteen boxes receive the Flash lists, giving sixty-four filled boxes in total
        ' across the four groups.
        AddComboItem(ComboBox14, ParaSet_HPM6_PPU.Flash_C, ParaSet_HPM6_PPU.Flash_TW, ParaSet_HPM6_PPU.Flash_E)
        AddComboItem(ComboBox15, ParaSet_HPM6_PPU.Flash_C, ParaSet_HPM6_PPU.Flash_TW, ParaSet_HPM6_PPU.Flash_E)
        AddComboItem(ComboBox17, ParaSet_HPM6_PPU.Flash_C, ParaSet_HPM6_PPU.Flash_TW, ParaSet_HPM6_PPU.Flash_E)
        AddComboItem(ComboBox19, ParaSet_HPM6_PPU.Flash_C, ParaSet_HPM6_PPU.Flash_TW, ParaSet_HPM6_PPU.Flash_E)
        AddComboItem(ComboBox37, ParaSet_HPM6_PPU.Flash_C, ParaSet_HPM6_PPU.Flash_TW, ParaSet_HPM6_PPU.Flash_E)
        AddComboItem(ComboBox39, ParaSet_HPM6_PPU.Flash_C, ParaSet_HPM6_PPU.Flash_TW, ParaSet_HPM6_PPU.Flash_E)
        AddComboItem(ComboBox41, ParaSet_HPM6_PPU.Flash_C, ParaSet_HPM6_PPU.Flash_TW, ParaSet_HPM6_PPU.Flash_E)
        AddComboItem(ComboBox43, ParaSet_HPM6_PPU.Flash_C, ParaSet_HPM6_PPU.Flash_TW, ParaSet_HPM6_PPU.Flash_E)
        AddComboItem(ComboBox59, ParaSet_HPM6_PPU.Flash_C, ParaSet_HPM6_PPU.Flash_TW, ParaSet_HPM6_PPU.Flash_E)
        AddComboItem(ComboBox57, ParaSet_HPM6_PPU.Flash_C, ParaSet_HPM6_PPU.Flash_TW, ParaSet_HPM6_PPU.Flash_E)
        AddComboItem(ComboBox55, ParaSet_HPM6_PPU.Flash_C, ParaSet_HPM6_PPU.Flash_TW, ParaSet_HPM6_PPU.Flash_E)
        AddComboItem(ComboBox53, ParaSet_HPM6_PPU.Flash_C, ParaSet_HPM6_PPU.Flash_TW, ParaSet_HPM6_PPU.Flash_E)
        AddComboItem(ComboBox51, ParaSet_HPM6_PPU.Flash_C, ParaSet_HPM6_PPU.Flash_TW, ParaSet_HPM6_PPU.Flash_E)
        AddComboItem(ComboBox49, ParaSet_HPM6_PPU.Flash_C, ParaSet_HPM6_PPU.Flash_TW, ParaSet_HPM6_PPU.Flash_E)
        AddComboItem(ComboBox47, ParaSet_HPM6_PPU.Flash_C, ParaSet_HPM6_PPU.Flash_TW, ParaSet_HPM6_PPU.Flash_E)
        AddComboItem(ComboBox45, ParaSet_HPM6_PPU.Flash_C, ParaSet_HPM6_PPU.Flash_TW, ParaSet_HPM6_PPU.Flash_E)

        ' Linguister and QXShow run after every list is filled, and ReadValue comes last, so it
        ' starts only once ThisConfig is set and all sixty-four boxes hold their lists.
        Linguister()
        QXShow(Panel12, Panel2, Panel3)

        ReadValue()

    End Sub

    ''' <summary>
    ''' Acts only when the form turns enabled; turning it disabled does nothing here. The panels are
    ''' laid out again first, then ReadValueFlag picks the direction: True reloads through
    ''' ReadValue, and False calls WriteValue.
    ''' </summary>
    Private Sub Frm_LA_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If (Me.Enabled = True) Then
            QXShow(Panel12, Panel2, Panel3)

            If (ReadValueFlag = True) Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Calls WriteValue on every FormClosing, before the form goes away. The handler reads neither
    ''' e.Cancel nor e.CloseReason, so it runs whatever the reason for the close.
    ''' </summary>
    Private Sub Frm_LA_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue()
    End Sub

    ''' <summary>
    ''' com is the box to rebuild, index picks which list is shown, and Item picks the ConfigList
    ''' entry that supplies the selection. The two radios mark the active list: left for the alarm
    ''' list, right for the output list. The three language branches take the same steps and differ
    ''' only in the lists passed to AddComboItem for the alarm case.
    ''' </summary>
    Public Sub getContent(ByVal com As ComboBox, ByVal index As Integer, ByVal Item As UInt16, ByVal RadioButtonL As RadioButton, ByVal RadioButtonR As RadioButton)
        ' In this branch, the alarm call passes OutputAlarm_C in all three slots.
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then

            ' Values of 500 and up select the right-hand radio and the output list (500 is its
            ' first entry); lower values select the alarm list.
            If (index >= 500) Then
                RadioButtonL.Checked = False
                RadioButtonR.Checked = True

                ' Items.Clear runs before the refill so that a box switched from one list to the
                ' other holds only the new list.
                com.Items.Clear()
                AddComboItem(com, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
                ' Each item takes four ConfigList entries, and the value sits at offset 1. Item 2
                ' reads entry 9; a stored 503 selects list entry 3. A result past the list end
                ' makes SelectedIndex throw.
                com.SelectedIndex = ThisConfig.ConfigList(1 + 4 * Item).IndataValue - 500
            Else
                ' Below 500, the stored value is the alarm list position itself, with no offset. A
                ' stored 7 at item 2 (entry 9) selects position 7, and a value past the alarm list
                ' end makes SelectedIndex throw.
                RadioButtonL.Checked = True
                RadioButtonR.Checked = False

                com.Items.Clear()
                AddComboItem(com, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_C)
                com.SelectedIndex = ThisConfig.ConfigList(1 + 4 * Item).IndataValue
            End If

        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            ' Same steps as the first branch, but the alarm call passes OutputAlarm_C,
            ' OutputAlarm_TW and OutputAlarm_E.
            If (index >= 500) Then
                RadioButtonL.Checked = False
                RadioButtonR.Checked = True

                com.Items.Clear()
                AddComboItem(com, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
                ' As above, the output list position is the stored value minus 500, read from
                ' entry 1 + 4 * Item.
                com.SelectedIndex = ThisConfig.ConfigList(1 + 4 * Item).IndataValue - 500
            Else
                RadioButtonL.Checked = True
                RadioButtonR.Checked = False

                com.Items.Clear()
                AddComboItem(com, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
                com.SelectedIndex = ThisConfig.ConfigList(1 + 4 * Item).IndataValue
            End If
        Else
            ' Every other language setting lands here, with steps identical to the branch above.
            If (index >= 500) Then
                RadioButtonL.Checked = False
                RadioButtonR.Checked = True

                com.Items.Clear()
                AddComboItem(com, ParaSet_HPM6_PPU.Output_C, ParaSet_HPM6_PPU.Output_TW, ParaSet_HPM6_PPU.Output_E)
                com.SelectedIndex = ThisConfig.ConfigList(1 + 4 * Item).IndataValue - 500
            Else
                RadioButtonL.Checked = True
                RadioButtonR.Checked = False

                com.Items.Clear()
                AddComboItem(com, ParaSet_HPM6_PPU.OutputAlarm_C, ParaSet_HPM6_PPU.OutputAlarm_TW, ParaSet_HPM6_PPU.OutputAlarm_E)
                ' The selection here comes from the stored config value, not from index; index
                ' only decides which list and which radio are used.
                com.SelectedIndex = ThisConfig.ConfigList(1 + 4 * Item).IndataValue
            End If

        End If

    End Sub

End Class
