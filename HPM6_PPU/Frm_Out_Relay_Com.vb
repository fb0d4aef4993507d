' Lets the user edit one 26-entry block of BigConfig_4600, chosen by baseIndex, through combo
' boxes, numeric edit controls, alarm/function radio pairs and four level check boxes. ReadValue
' copies the block into the controls, and WriteValue copies the controls back into the block. Each
' odd-offset entry stores the selected index as it is when the Alarm radio is checked, and the
' index plus 500 when the Function radio is checked. The ByHand flag has to be cleared while
' ReadValue sets the radios, so that the CheckedChanged handlers do not reset the lists it is
' loading. Load reads the block, re-enabling either reads or writes it depending on the shared
' ReadValueFlag, and closing always writes it back.
Imports NorleNix.Common
Imports NorleNix
Public Class Frm_Out_Relay_Com
    ''' <summary>
    ''' Block number, starting at 1. Load overwrites it from DIN16Num, and every entry address below
    ''' is offset plus (baseIndex - 1) * 26. For example, baseIndex 3 addresses entries 52 to 77.
    ''' </summary>
    Public baseIndex As Integer = 1
    ''' <summary>
    ''' True while the user is driving the radio buttons. ReadValue sets it False while it sets
    ''' radios from stored data, so the CheckedChanged handlers below leave the combo lists alone.
    ''' </summary>
    Dim ByHand As Boolean = True
    ''' <summary>
    ''' Runs whenever the form becomes enabled again. The shared ReadValueFlag decides whether the
    ''' controls are refreshed from the block or the block is refreshed from the controls. The
    ''' ReadValue catch clears that flag so that a failing read is not retried on every re-enable.
    ''' </summary>
    Private Sub Frm_Out_Relay_Com_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            QXShow(Me.Panel2, Me.Panel3, Me.Panel4)
            If ReadValueFlag Then
                ReadValue(baseIndex)
            Else
                WriteValue(baseIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves edits on every close, even if the last ReadValue failed, so whatever the controls hold
    ''' at that point is written into the block.
    ''' </summary>
    Private Sub Frm_Out_Relay_Com_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue(baseIndex)
    End Sub

    ''' <summary>
    ''' Order matters here. baseIndex must be set before Linguister, which numbers the labels from
    ''' it. The combo lists must be filled before ReadValue assigns SelectedIndex values into them.
    ''' </summary>
    Private Sub Frm_Out_Relay_Com_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        baseIndex = DIN16Num
        ' Fills the ten odd-offset combos with the Output lists as a starting point. getSelect
        ' replaces each list with the Output or OutputAlarm set to match the stored value.
        AddComboItem(Me.ComboBox57, Output_C, Output_TW, Output_E)
        AddComboItem(Me.ComboBox58, Output_C, Output_TW, Output_E)
        AddComboItem(Me.ComboBox59, Output_C, Output_TW, Output_E)
        AddComboItem(Me.ComboBox60, Output_C, Output_TW, Output_E)
        AddComboItem(Me.ComboBox61, Output_C, Output_TW, Output_E)
        AddComboItem(Me.ComboBox62, Output_C, Output_TW, Output_E)
        AddComboItem(Me.ComboBox1, Output_C, Output_TW, Output_E)
        AddComboItem(Me.ComboBox3, Output_C, Output_TW, Output_E)
        AddComboItem(Me.ComboBox5, Output_C, Output_TW, Output_E)
        AddComboItem(Me.ComboBox7, Output_C, Output_TW, Output_E)

        ' The ten even-offset combos always use the Av lists, and their stored value is the plain
        ' selected index with no 500 offset.
        AddComboItem(Me.ComboBox33, Av_C, Av_TW, Av_E)
        AddComboItem(Me.ComboBox34, Av_C, Av_TW, Av_E)
        AddComboItem(Me.ComboBox35, Av_C, Av_TW, Av_E)
        AddComboItem(Me.ComboBox36, Av_C, Av_TW, Av_E)
        AddComboItem(Me.ComboBox37, Av_C, Av_TW, Av_E)
        AddComboItem(Me.ComboBox38, Av_C, Av_TW, Av_E)
        AddComboItem(Me.ComboBox2, Av_C, Av_TW, Av_E)
        AddComboItem(Me.ComboBox4, Av_C, Av_TW, Av_E)
        AddComboItem(Me.ComboBox6, Av_C, Av_TW, Av_E)
        AddComboItem(Me.ComboBox8, Av_C, Av_TW, Av_E)

        Linguister()
        QXShow(Me.Panel2, Me.Panel3, Me.Panel4)
        ReadValue(baseIndex)
    End Sub

    ''' <summary>
    ''' Copies block outputIndex into the controls. Offsets 0 to 12 feed the first half of the page
    ''' and 13 to 25 the second half, with the same pattern shifted by 13. In that pattern, even
    ''' offsets 0, 2, 4, 6 and 8 go to Av combos, offsets 10 to 12 go to edit controls, and odd
    ''' offsets 1 to 9 go to alarm/function combos through getSelect.
    ''' </summary>
    Private Sub ReadValue(ByVal outputIndex As Integer)
        ' The level check boxes are read for offsets 0 and 13 of the block, paired once with
        ' BigConfig_5000 and once with BigConfig_5500.
        Me.CheckBox1.Checked = readLevel(BigConfig_4600, 0 + (outputIndex - 1) * 26, BigConfig_5000, 202)
        Me.CheckBox2.Checked = readLevel(BigConfig_4600, 0 + (outputIndex - 1) * 26, BigConfig_5500, 202)
        Me.CheckBox3.Checked = readLevel(BigConfig_4600, 13 + (outputIndex - 1) * 26, BigConfig_5000, 202)
        Me.CheckBox4.Checked = readLevel(BigConfig_4600, 13 + (outputIndex - 1) * 26, BigConfig_5500, 202)
        ' An index below 1 is treated as 1, so the block always starts at entry 0 or later. For
        ' example, 0 becomes 1, which gives base 0.
        outputIndex = IIf(outputIndex < 1, 1, outputIndex)
        Try
            ' Worked example for baseIndex 2, where the base is 26: ComboBox33 reads entry 26,
            ' ComboBox34 entry 28, and EditConfig_1 entry 36. A stored value outside a combo's
            ' item range makes the SelectedIndex assignment throw, which lands in the catch.
            Me.ComboBox33.SelectedIndex = BigConfig_4600.ConfigList(0 + (outputIndex - 1) * 26).IndataValue
            Me.ComboBox34.SelectedIndex = BigConfig_4600.ConfigList(2 + (outputIndex - 1) * 26).IndataValue
            Me.ComboBox35.SelectedIndex = BigConfig_4600.ConfigList(4 + (outputIndex - 1) * 26).IndataValue
            Me.ComboBox2.SelectedIndex = BigConfig_4600.ConfigList(6 + (outputIndex - 1) * 26).IndataValue
            Me.ComboBox4.SelectedIndex = BigConfig_4600.ConfigList(8 + (outputIndex - 1) * 26).IndataValue
            Me.EditConfig_1.CValue = BigConfig_4600.ConfigList(10 + (outputIndex - 1) * 26).IndataValue
            Me.EditConfig_2.CValue = BigConfig_4600.ConfigList(11 + (outputIndex - 1) * 26).IndataValue
            Me.EditConfig_5.CValue = BigConfig_4600.ConfigList(12 + (outputIndex - 1) * 26).IndataValue
            Me.ComboBox36.SelectedIndex = BigConfig_4600.ConfigList(13 + (outputIndex - 1) * 26).IndataValue
            Me.ComboBox37.SelectedIndex = BigConfig_4600.ConfigList(15 + (outputIndex - 1) * 26).IndataValue
            Me.ComboBox38.SelectedIndex = BigConfig_4600.ConfigList(17 + (outputIndex - 1) * 26).IndataValue
            Me.ComboBox6.SelectedIndex = BigConfig_4600.ConfigList(19 + (outputIndex - 1) * 26).IndataValue
            Me.ComboBox8.SelectedIndex = BigConfig_4600.ConfigList(21 + (outputIndex - 1) * 26).IndataValue
            Me.EditConfig_3.CValue = BigConfig_4600.ConfigList(23 + (outputIndex - 1) * 26).IndataValue
            Me.EditConfig_4.CValue = BigConfig_4600.ConfigList(24 + (outputIndex - 1) * 26).IndataValue
            Me.EditConfig_6.CValue = BigConfig_4600.ConfigList(25 + (outputIndex - 1) * 26).IndataValue
            ' While this is False, setting Checked in getSelect raises CheckedChanged, but the
            ' handlers skip their refill-and-select-0 step, which would otherwise wipe out the
            ' stored selection.
            ByHand = False
            getSelect(Me.ComboBox57, 1 + (outputIndex - 1) * 26, Me.RadioButton1, Me.RadioButton2)
            getSelect(Me.ComboBox58, 3 + (outputIndex - 1) * 26, Me.RadioButton6, Me.RadioButton5)
            getSelect(Me.ComboBox59, 5 + (outputIndex - 1) * 26, Me.RadioButton4, Me.RadioButton3)
            getSelect(Me.ComboBox1, 7 + (outputIndex - 1) * 26, Me.RadioButton8, Me.RadioButton7)
            ' Odd offsets 1 to 9 pair each combo with its Alarm radio, which is passed first, and
            ' its Function radio, which is passed second.
            getSelect(Me.ComboBox3, 9 + (outputIndex - 1) * 26, Me.RadioButton10, Me.RadioButton9)

            ' The second half uses the same layout shifted by 13, at offsets 14 to 22.
            getSelect(Me.ComboBox60, 14 + (outputIndex - 1) * 26, Me.RadioButton12, Me.RadioButton11)
            getSelect(Me.ComboBox61, 16 + (outputIndex - 1) * 26, Me.RadioButton16, Me.RadioButton15)
            getSelect(Me.ComboBox62, 18 + (outputIndex - 1) * 26, Me.RadioButton14, Me.RadioButton13)
            getSelect(Me.ComboBox5, 20 + (outputIndex - 1) * 26, Me.RadioButton18, Me.RadioButton17)
            getSelect(Me.ComboBox7, 22 + (outputIndex - 1) * 26, Me.RadioButton20, Me.RadioButton19)
            ByHand = True
        Catch ex As Exception
            ' The reload ends here: under Mono, closing the box enables the page again,
            ' which would read and fail again without end.
            ReadValueFlag = False
            ' A failed read leaves the controls partly loaded. Whatever they hold is written back
            ' on the next WriteValue or on close.
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        Finally
            ' Restores the flag after an exception too, so the radio handlers keep working after a
            ' failed read.
            ByHand = True
        End Try
    End Sub
    ''' <summary>
    ''' Decodes one stored entry into the radio pair and the combo. A value of 500 or more selects
    ''' the Function radio, loads the Output list and selects value minus 500. A lower value selects
    ''' the Alarm radio, loads the OutputAlarm list and selects the value as it is. For example, 503
    ''' gives Function with index 3, and 7 gives Alarm with index 7.
    ''' </summary>
    Sub getSelect(ByVal cb As ComboBox, ByVal index As Integer, ByVal RBL As RadioButton, ByVal RBR As RadioButton)
        If BigConfig_4600.ConfigList(index).IndataValue >= 500 Then
            RBL.Checked = False
            RBR.Checked = True
            ' The list is rebuilt by hand from the current Language setting, choosing the _C or
            ' _TW set or falling back to _E, so the item count matches the index assigned below.
            cb.Items.Clear()
            If Language = _Language.简体中文 Then
                cb.Items.AddRange(Output_C)
            ElseIf Language = _Language.繁体中文 Then
                cb.Items.AddRange(Output_TW)
            Else
                cb.Items.AddRange(Output_E)
            End If
            ' A stored value beyond the list length makes this assignment throw, which ends
            ' ReadValue through its catch.
            cb.SelectedIndex = BigConfig_4600.ConfigList(index).IndataValue - 500
        Else
            RBL.Checked = True
            RBR.Checked = False
            cb.Items.Clear()
            If Language = _Language.简体中文 Then
                cb.Items.AddRange(OutputAlarm_C)
            ElseIf Language = _Language.繁体中文 Then
                cb.Items.AddRange(OutputAlarm_TW)
            Else
                cb.Items.AddRange(OutputAlarm_E)
            End If

            ' A value below 0 cannot be selected here and also throws into the ReadValue catch.
            cb.SelectedIndex = BigConfig_4600.ConfigList(index).IndataValue
        End If
    End Sub
    ''' <summary>
    ''' Inverse of ReadValue, using the same offsets, so the two must be changed together.
    ''' </summary>
    Public Sub WriteValue(ByVal outputIndex As Integer)
        ' The four level check boxes are written back only when UserQX is 9. For any other value,
        ' their stored state is left as it was.
        If UserQX = 9 Then
            writeLevel(BigConfig_4600, 0 + (outputIndex - 1) * 26, BigConfig_5000, 202, Me.CheckBox1.Checked, 12)
            writeLevel(BigConfig_4600, 0 + (outputIndex - 1) * 26, BigConfig_5500, 202, Me.CheckBox2.Checked, 12)
            writeLevel(BigConfig_4600, 13 + (outputIndex - 1) * 26, BigConfig_5000, 202, Me.CheckBox3.Checked, 12)
            writeLevel(BigConfig_4600, 13 + (outputIndex - 1) * 26, BigConfig_5500, 202, Me.CheckBox4.Checked, 12)
        End If
        ' As in ReadValue, an index below 1 falls back to block 1. Unlike ReadValue, the catch
        ' here does not clear ReadValueFlag.
        outputIndex = IIf(outputIndex < 1, 1, outputIndex)
        Try
            ' An empty combo has SelectedIndex -1, and that value is stored as it is.
            BigConfig_4600.ConfigList(0 + (outputIndex - 1) * 26).IndataValue = Me.ComboBox33.SelectedIndex
            BigConfig_4600.ConfigList(2 + (outputIndex - 1) * 26).IndataValue = Me.ComboBox34.SelectedIndex
            BigConfig_4600.ConfigList(4 + (outputIndex - 1) * 26).IndataValue = Me.ComboBox35.SelectedIndex
            BigConfig_4600.ConfigList(6 + (outputIndex - 1) * 26).IndataValue = Me.ComboBox2.SelectedIndex
            BigConfig_4600.ConfigList(8 + (outputIndex - 1) * 26).IndataValue = Me.ComboBox4.SelectedIndex
            BigConfig_4600.ConfigList(10 + (outputIndex - 1) * 26).IndataValue = Me.EditConfig_1.CValue
            BigConfig_4600.ConfigList(11 + (outputIndex - 1) * 26).IndataValue = Me.EditConfig_2.CValue
            BigConfig_4600.ConfigList(12 + (outputIndex - 1) * 26).IndataValue = Me.EditConfig_5.CValue
            BigConfig_4600.ConfigList(13 + (outputIndex - 1) * 26).IndataValue = Me.ComboBox36.SelectedIndex
            BigConfig_4600.ConfigList(15 + (outputIndex - 1) * 26).IndataValue = Me.ComboBox37.SelectedIndex
            BigConfig_4600.ConfigList(17 + (outputIndex - 1) * 26).IndataValue = Me.ComboBox38.SelectedIndex
            BigConfig_4600.ConfigList(19 + (outputIndex - 1) * 26).IndataValue = Me.ComboBox6.SelectedIndex
            BigConfig_4600.ConfigList(21 + (outputIndex - 1) * 26).IndataValue = Me.ComboBox8.SelectedIndex
            BigConfig_4600.ConfigList(23 + (outputIndex - 1) * 26).IndataValue = Me.EditConfig_3.CValue
            BigConfig_4600.ConfigList(24 + (outputIndex - 1) * 26).IndataValue = Me.EditConfig_4.CValue
            BigConfig_4600.ConfigList(25 + (outputIndex - 1) * 26).IndataValue = Me.EditConfig_6.CValue
            ' Re-encodes each alarm/function combo with the 500 offset chosen by its radio pair.
            setContent(Me.ComboBox57, 1 + (outputIndex - 1) * 26, Me.RadioButton1, Me.RadioButton2)
            setContent(Me.ComboBox58, 3 + (outputIndex - 1) * 26, Me.RadioButton6, Me.RadioButton5)
            setContent(Me.ComboBox59, 5 + (outputIndex - 1) * 26, Me.RadioButton4, Me.RadioButton3)
            setContent(Me.ComboBox1, 7 + (outputIndex - 1) * 26, Me.RadioButton8, Me.RadioButton7)
            setContent(Me.ComboBox3, 9 + (outputIndex - 1) * 26, Me.RadioButton10, Me.RadioButton9)
            setContent(Me.ComboBox60, 14 + (outputIndex - 1) * 26, Me.RadioButton12, Me.RadioButton11)
            setContent(Me.ComboBox61, 16 + (outputIndex - 1) * 26, Me.RadioButton16, Me.RadioButton15)
            setContent(Me.ComboBox62, 18 + (outputIndex - 1) * 26, Me.RadioButton14, Me.RadioButton13)
            setContent(Me.ComboBox5, 20 + (outputIndex - 1) * 26, Me.RadioButton18, Me.RadioButton17)
            setContent(Me.ComboBox7, 22 + (outputIndex - 1) * 26, Me.RadioButton20, Me.RadioButton19)
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try

    End Sub
    ''' <summary>
    ''' Encoding side of getSelect. With Alarm checked, the value stored is the plain index. With
    ''' Function checked, it is the index plus 500, so index 3 is stored as 503. If neither radio is
    ''' checked, the entry is not touched. Item is UInt16, so the Integer offset is narrowed on the
    ''' call. An offset above 65535 raises an overflow, which WriteValue's catch reports.
    ''' </summary>
    Sub setContent(ByVal com As ComboBox, ByVal Item As UInt16, ByVal RadioButtonL As RadioButton, ByVal RadioButtonR As RadioButton)
        If RadioButtonL.Checked Then
            BigConfig_4600.ConfigList(Item).IndataValue = com.SelectedIndex
        ElseIf RadioButtonR.Checked Then
            BigConfig_4600.ConfigList(Item).IndataValue = com.SelectedIndex + 500
        End If
    End Sub
    ''' <summary>
    ''' Sets every caption for the current Language setting, with the last branch used for any other
    ''' value. The label numbering at the end does not depend on language.
    ''' </summary>
    Sub Linguister()
        If Language = _Language.简体中文 Then
            Me.CheckBox1.Text = "技术员"
            Me.CheckBox3.Text = "技术员"
            Me.CheckBox2.Text = "操作员"
            Me.CheckBox4.Text = "操作员"
            Me.GroupBox3.Text = "自定义组合输出配置內容"
            Me.EditConfig_1.CName = "延时有效时间"
            Me.EditConfig_2.CName = "延时无效时间"
            Me.EditConfig_3.CName = "延时有效时间"
            Me.EditConfig_4.CName = "延时无效时间"
            Me.EditConfig_5.CName = "有效时间"
            Me.EditConfig_6.CName = "有效时间"
            Me.RadioButton1.Text = "报警"
            Me.RadioButton6.Text = "报警"
            Me.RadioButton4.Text = "报警"
            Me.RadioButton8.Text = "报警"
            Me.RadioButton10.Text = "报警"
            Me.RadioButton2.Text = "功能"
            Me.RadioButton3.Text = "功能"
            Me.RadioButton5.Text = "功能"
            Me.RadioButton7.Text = "功能"
            Me.RadioButton9.Text = "功能"
            Me.RadioButton12.Text = "报警"
            Me.RadioButton14.Text = "报警"
            Me.RadioButton16.Text = "报警"
            Me.RadioButton18.Text = "报警"
            Me.RadioButton20.Text = "报警"
            Me.RadioButton11.Text = "功能"
            Me.RadioButton13.Text = "功能"
            Me.RadioButton15.Text = "功能"
            Me.RadioButton17.Text = "功能"
            Me.RadioButton19.Text = "功能"

        ElseIf Language = _Language.繁体中文 Then
            Me.CheckBox1.Text = "技術員"
            Me.CheckBox3.Text = "技術員"
            Me.CheckBox2.Text = "操作員"
            Me.CheckBox4.Text = "操作員"
            Me.GroupBox3.Text = "自定義組合輸出配置內容"
            Me.EditConfig_1.CName = "延時有效時間"
            Me.EditConfig_2.CName = "延時無效時間"
            Me.EditConfig_3.CName = "延時有效時間"
            Me.EditConfig_4.CName = "延時無效時間"
            Me.EditConfig_5.CName = "有效時間"
            Me.EditConfig_6.CName = "有效時間"
            Me.RadioButton1.Text = "報警"
            Me.RadioButton6.Text = "報警"
            Me.RadioButton4.Text = "報警"
            Me.RadioButton8.Text = "報警"
            Me.RadioButton10.Text = "報警"
            Me.RadioButton2.Text = "功能"
            Me.RadioButton3.Text = "功能"
            Me.RadioButton5.Text = "功能"
            Me.RadioButton7.Text = "功能"
            Me.RadioButton9.Text = "功能"
            Me.RadioButton12.Text = "報警"
            Me.RadioButton14.Text = "報警"
            Me.RadioButton16.Text = "報警"
            Me.RadioButton18.Text = "報警"
            Me.RadioButton20.Text = "報警"
            Me.RadioButton11.Text = "功能"
            Me.RadioButton13.Text = "功能"
            Me.RadioButton15.Text = "功能"
            Me.RadioButton17.Text = "功能"
            Me.RadioButton19.Text = "功能"

        Else
            Me.GroupBox3.Text = "UserDefined Combine Output Config"
            Me.CheckBox1.Text = "Technician"
            Me.CheckBox3.Text = "Technician"
            Me.CheckBox2.Text = "Operator"
            Me.CheckBox4.Text = "Operator"
            Me.EditConfig_1.CName = "Delay Active Time"
            Me.EditConfig_2.CName = "Delay Invalid Time"
            Me.EditConfig_3.CName = "Delay Active Time"
            Me.EditConfig_4.CName = "Delay Invalid Time"
            Me.EditConfig_5.CName = "Active Time"
            Me.EditConfig_6.CName = "Active Time"
            Me.RadioButton1.Text = "Alarm"
            Me.RadioButton6.Text = "Alarm"
            Me.RadioButton4.Text = "Alarm"
            Me.RadioButton8.Text = "Alarm"
            Me.RadioButton10.Text = "Alarm"
            Me.RadioButton2.Text = "Function"
            Me.RadioButton3.Text = "Function"
            Me.RadioButton5.Text = "Function"
            Me.RadioButton7.Text = "Function"
            Me.RadioButton9.Text = "Function"
            Me.RadioButton12.Text = "Alarm"
            Me.RadioButton14.Text = "Alarm"
            Me.RadioButton16.Text = "Alarm"
            Me.RadioButton18.Text = "Alarm"
            Me.RadioButton20.Text = "Alarm"
            Me.RadioButton11.Text = "Function"
            Me.RadioButton13.Text = "Function"
            Me.RadioButton15.Text = "Function"
            Me.RadioButton17.Text = "Function"
            Me.RadioButton19.Text = "Function"

        End If
        ' Label70 shows 2 * baseIndex - 1 and Label69 shows 2 * baseIndex, so baseIndex 4 shows 7
        ' and 8. A baseIndex outside 1 to 5 leaves both labels with their designer text.
        If baseIndex = 1 Then
            Me.Label70.Text = "1"
            Me.Label69.Text = "2"
        ElseIf baseIndex = 2 Then
            Me.Label70.Text = "3"
            Me.Label69.Text = "4"
        ElseIf baseIndex = 3 Then
            Me.Label70.Text = "5"
            Me.Label69.Text = "6"

        ElseIf baseIndex = 4 Then
            Me.Label70.Text = "7"
            Me.Label69.Text = "8"
        ElseIf baseIndex = 5 Then
            Me.Label70.Text = "9"
            Me.Label69.Text = "10"

        End If
    End Sub
    ''' <summary>
    ''' The handler runs whether RadioButton1 is being checked or cleared, because it does not test
    ''' Checked. When ByHand is True, it swaps ComboBox57 to the alarm list and selects item 0.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If ByHand Then
            Me.ComboBox57.Items.Clear()
            AddComboItem(ComboBox57, OutputAlarm_C, OutputAlarm_TW, OutputAlarm_E)
            ' Resetting to item 0 means the previous selection is lost. On the next write, the
            ' entry becomes 0 under Alarm or 500 under Function.
            Me.ComboBox57.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' RadioButton2 is the Function side of the same pair. It loads the Output list, whose
    ''' selections are stored with the 500 offset.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If ByHand Then
            Me.ComboBox57.Items.Clear()
            AddComboItem(ComboBox57, Output_C, Output_TW, Output_E)
            Me.ComboBox57.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' The remaining handlers repeat this pattern for each pair in the order used by ReadValue and
    ''' WriteValue. RadioButton6 and RadioButton5 drive ComboBox58, RadioButton4 and RadioButton3
    ''' drive ComboBox59, RadioButton8 and RadioButton7 drive ComboBox1, and RadioButton10 and
    ''' RadioButton9 drive ComboBox3.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If ByHand Then
            Me.ComboBox58.Items.Clear()
            AddComboItem(ComboBox58, OutputAlarm_C, OutputAlarm_TW, OutputAlarm_E)
            Me.ComboBox58.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If ByHand Then
            Me.ComboBox58.Items.Clear()
            AddComboItem(ComboBox58, Output_C, Output_TW, Output_E)
            Me.ComboBox58.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Here the Alarm radio is RadioButton4 and the Function radio is RadioButton3, so the number
    ''' order is reversed compared with the first pair.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged

        If ByHand Then
            Me.ComboBox59.Items.Clear()
            AddComboItem(ComboBox59, OutputAlarm_C, OutputAlarm_TW, OutputAlarm_E)
            Me.ComboBox59.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If ByHand Then
            Me.ComboBox59.Items.Clear()
            AddComboItem(ComboBox59, Output_C, Output_TW, Output_E)
            Me.ComboBox59.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If ByHand Then
            Me.ComboBox1.Items.Clear()
            AddComboItem(ComboBox1, OutputAlarm_C, OutputAlarm_TW, OutputAlarm_E)
            Me.ComboBox1.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If ByHand Then
            Me.ComboBox1.Items.Clear()
            AddComboItem(ComboBox1, Output_C, Output_TW, Output_E)
            Me.ComboBox1.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        If ByHand Then
            Me.ComboBox3.Items.Clear()
            AddComboItem(ComboBox3, OutputAlarm_C, OutputAlarm_TW, OutputAlarm_E)
            Me.ComboBox3.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        If ByHand Then
            Me.ComboBox3.Items.Clear()
            AddComboItem(ComboBox3, Output_C, Output_TW, Output_E)
            Me.ComboBox3.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Second-half pairs at offsets 14 to 22 work the same way. RadioButton12 and RadioButton11
    ''' drive ComboBox60, RadioButton16 and RadioButton15 drive ComboBox61, RadioButton14 and
    ''' RadioButton13 drive ComboBox62, RadioButton18 and RadioButton17 drive ComboBox5, and
    ''' RadioButton20 and RadioButton19 drive ComboBox7.
    ''' </summary>
    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        If ByHand Then
            Me.ComboBox60.Items.Clear()
            AddComboItem(ComboBox60, OutputAlarm_C, OutputAlarm_TW, OutputAlarm_E)
            Me.ComboBox60.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        If ByHand Then
            Me.ComboBox60.Items.Clear()
            AddComboItem(ComboBox60, Output_C, Output_TW, Output_E)
            Me.ComboBox60.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' RadioButton16 is the Alarm radio for ComboBox61 at offset 16, even though RadioButton14 is
    ''' the one that serves the later ComboBox62.
    ''' </summary>
    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.CheckedChanged
        If ByHand Then
            Me.ComboBox61.Items.Clear()
            AddComboItem(ComboBox61, OutputAlarm_C, OutputAlarm_TW, OutputAlarm_E)
            Me.ComboBox61.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        If ByHand Then
            Me.ComboBox61.Items.Clear()
            AddComboItem(ComboBox61, Output_C, Output_TW, Output_E)
            Me.ComboBox61.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        If ByHand Then
            Me.ComboBox62.Items.Clear()
            AddComboItem(ComboBox62, OutputAlarm_C, OutputAlarm_TW, OutputAlarm_E)
            Me.ComboBox62.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        If ByHand Then
            Me.ComboBox62.Items.Clear()
            AddComboItem(ComboBox62, Output_C, Output_TW, Output_E)
            Me.ComboBox62.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton18.CheckedChanged
        If ByHand Then
            Me.ComboBox5.Items.Clear()
            AddComboItem(ComboBox5, OutputAlarm_C, OutputAlarm_TW, OutputAlarm_E)
            Me.ComboBox5.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.CheckedChanged
        If ByHand Then
            Me.ComboBox5.Items.Clear()
            AddComboItem(ComboBox5, Output_C, Output_TW, Output_E)
            Me.ComboBox5.SelectedIndex = 0
        End If
    End Sub

    Private Sub RadioButton20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton20.CheckedChanged
        If ByHand Then
            Me.ComboBox7.Items.Clear()
            AddComboItem(ComboBox7, OutputAlarm_C, OutputAlarm_TW, OutputAlarm_E)
            Me.ComboBox7.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Last Function handler. Like every handler here, it does nothing while ReadValue has ByHand
    ''' cleared.
    ''' </summary>
    Private Sub RadioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton19.CheckedChanged
        If ByHand Then
            Me.ComboBox7.Items.Clear()
            AddComboItem(ComboBox7, Output_C, Output_TW, Output_E)
            Me.ComboBox7.SelectedIndex = 0
        End If
    End Sub

End Class
