' Edits twenty PLC function slots, one UC_PLC_Function control per slot, over the shared
' PLC_Function_Data byte table and two text areas in BigConfig_10000 and BigConfig_20000. On load
' the form fills every control's lists and captions for the current Language, sets its own
' captions, and then ReadValue copies the stored values into the controls. Button1 runs WriteValue
' to pack the controls back into the same buffers and then closes. Button2 closes without writing,
' so any edits are dropped. Each slot holds 12 bytes of PLC_Function_Data, read as six
' little-endian 16-bit words.
Imports NorleNix.Common
Imports NorleNix.SharedFun

Public Class Frm_PLC_Function
    ''' <summary>
    ''' Index a in this array is slot a, meaning bytes a*12 to a*12+11 and text record 20+a. It is
    ''' only filled in Load, so ReadValue and WriteValue must not run before Load.
    ''' </summary>
    Private UC_Funs() As UC_PLC_Function
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub Frm_PLC_Function_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The array order decides which slot each control edits. Both loops run 0 To 19, so the
        ' array must keep exactly twenty entries.
        UC_Funs = {UC_PLC_Function1, UC_PLC_Function2, UC_PLC_Function3, UC_PLC_Function4, _
                UC_PLC_Function5, UC_PLC_Function6, UC_PLC_Function7, UC_PLC_Function8, _
                UC_PLC_Function9, UC_PLC_Function10, UC_PLC_Function11, UC_PLC_Function12, _
                UC_PLC_Function13, UC_PLC_Function14, UC_PLC_Function15, UC_PLC_Function16, _
                UC_PLC_Function17, UC_PLC_Function18, UC_PLC_Function19, UC_PLC_Function20}
        Dim item As UC_PLC_Function
        For Each item In UC_Funs
            ' SelectedIndex later points into these lists. The language variants must keep the
            ' same order and length, or one stored value would mean different items in different
            ' languages.
            If Language = _Language.Chinese Then
                item.ComboBox1.Items.Clear()
                item.ComboBox1.Items.AddRange(Input_C)
                item.ComboBox2.Items.Clear()
                item.ComboBox2.Items.AddRange(InputAv_C)
                item.ComboBox3.Items.Clear()
                item.ComboBox3.Items.AddRange(ActionAlarm_C)
                item.ComboBox4.Items.Clear()
                item.ComboBox4.Items.AddRange(ActionAlarmRange_C)
                item.Label1.Text = "功能"
                item.Label2.Text = "极性"
                item.Label3.Text = "动作"
                item.Label4.Text = "报警"
                item.Label5.Text = "显示内容"
                item.Label6.Text = "延时"
                item.CheckBox1.Text = "自动应答"
                item.CheckBox2.Text = "报警自锁"
            ElseIf Language = _Language.Taiwan Then
                item.ComboBox1.Items.Clear()
                item.ComboBox1.Items.AddRange(Input_TW)
                item.ComboBox2.Items.Clear()
                item.ComboBox2.Items.AddRange(InputAv_TW)
                item.ComboBox3.Items.Clear()
                item.ComboBox3.Items.AddRange(ActionAlarm_TW)
                item.ComboBox4.Items.Clear()
                item.ComboBox4.Items.AddRange(ActionAlarmRange_TW)
                item.Label1.Text = "功能"
                item.Label2.Text = "極性"
                item.Label3.Text = "動作"
                item.Label4.Text = "報警"
                item.Label5.Text = "顯示內容"
                item.Label6.Text = "延時"
                item.CheckBox1.Text = "自動應答"
                item.CheckBox2.Text = "報警自鎖"
            Else
                item.ComboBox1.Items.Clear()
                item.ComboBox1.Items.AddRange(Input_E)
                item.ComboBox2.Items.Clear()
                item.ComboBox2.Items.AddRange(InputAv_E)
                item.ComboBox3.Items.Clear()
                item.ComboBox3.Items.AddRange(ActionAlarm_E)
                item.ComboBox4.Items.Clear()
                item.ComboBox4.Items.AddRange(ActionAlarmRange_E)
                item.Label1.Text = "Function"
                item.Label2.Text = "Polarity"
                item.Label3.Text = "Action"
                item.Label4.Text = "Arming"
                item.Label5.Text = "LCD Display"
                item.Label6.Text = "Delay"
                item.CheckBox1.Text = "Auto-answer"
                item.CheckBox2.Text = "Alarm Self-locking"
            End If
        Next
        If Language = _Language.Chinese Then
            Me.Text = "功能函数"
            Me.TabPage1.Text = "功能函数1-4"
            Me.TabPage2.Text = "功能函数5-8"
            Me.TabPage3.Text = "功能函数9-12"
            Me.TabPage4.Text = "功能函数13-16"
            Me.TabPage5.Text = "功能函数17-20"
            Me.Button1.Text = "确定"
            Me.Button2.Text = "取消"
        ElseIf Language = _Language.Taiwan Then
            Me.Text = "功能函數"
            Me.TabPage1.Text = "功能函數1-4"
            Me.TabPage2.Text = "功能函數5-8"
            Me.TabPage3.Text = "功能函數9-12"
            Me.TabPage4.Text = "功能函數13-16"
            Me.TabPage5.Text = "功能函數17-20"
            Me.Button1.Text = "確定"
            Me.Button2.Text = "取消"
        Else
            Me.Text = "Function"
            Me.TabPage1.Text = "PLC Function 1-4"
            Me.TabPage2.Text = "PLC Function 5-8"
            Me.TabPage3.Text = "PLC Function 9-12"
            Me.TabPage4.Text = "PLC Function 13-16"
            Me.TabPage5.Text = "PLC Function 17-20"
            Me.Button1.Text = "OK"
            Me.Button2.Text = "Cancel"
        End If

        ' This runs last because SelectedIndex can only be set once the combo boxes hold their
        ' items.
        ReadValue()
    End Sub
    Private Sub ReadValue()
        Dim a As Integer = 0
        Dim k As Integer = 0
        Dim strTemp As String = ""
        
        For a = 0 To 19
            ' Slot layout: bytes 0-1 go to ComboBox1, 2-3 to ComboBox2, 4-5 to ComboBox4, 6-7 to
            ' ComboBox3, 8-9 to TrackBar1 and 10-11 to the flags. Example for a = 2: bytes 24 and
            ' 25 holding 5 and 1 give 5 + 1*256 = 261. An index past the item count, or a TrackBar
            ' value outside Minimum..Maximum, raises ArgumentOutOfRangeException.
            UC_Funs(a).ComboBox1.SelectedIndex = PLC_Function_Data(a * 12 + 0) + PLC_Function_Data(a * 12 + 1) * 256
            UC_Funs(a).ComboBox2.SelectedIndex = PLC_Function_Data(a * 12 + 2) + PLC_Function_Data(a * 12 + 3) * 256
            UC_Funs(a).ComboBox3.SelectedIndex = PLC_Function_Data(a * 12 + 6) + PLC_Function_Data(a * 12 + 7) * 256
            UC_Funs(a).ComboBox4.SelectedIndex = PLC_Function_Data(a * 12 + 4) + PLC_Function_Data(a * 12 + 5) * 256
            UC_Funs(a).TrackBar1.Value = PLC_Function_Data(a * 12 + 8) + PLC_Function_Data(a * 12 + 9) * 256
            ' Both check boxes read the same flags word, CheckBox1 at position 1 and CheckBox2 at
            ' position 2. This matches the order of the arguments WriteValue passes to
            ' setEnableInfo.
            UC_Funs(a).CheckBox1.Checked = BitByteN(PLC_Function_Data(a * 12 + 10) + PLC_Function_Data(a * 12 + 11) * 256, 1)
            UC_Funs(a).CheckBox2.Checked = BitByteN(PLC_Function_Data(a * 12 + 10) + PLC_Function_Data(a * 12 + 11) * 256, 2)

            ' Records are 15 characters, starting at offset (20 + a) * 15: slot 0 at 300 and slot
            ' 19 at 585. A blank record shows the placeholder in grey, and WriteValue turns that
            ' placeholder back into an empty record.
            strTemp = stringFromConfig(BigConfig_10000, (20 + a) * 15, 15, False)
            If Len(Trim(strTemp)) = 0 Then
                UC_Funs(a).TextBox1.Text = Info1(info_Text.输入显示内容)
                UC_Funs(a).TextBox1.ForeColor = Color.FromArgb(124, 124, 124)
            Else
                UC_Funs(a).TextBox1.Text = Trim(strTemp)
                UC_Funs(a).TextBox1.ForeColor = Color.Black
            End If

            ' The second text area uses the same offsets, but its placeholder is info_Text_E(47).
            strTemp = stringFromConfig(BigConfig_20000, (20 + a) * 15, 15, False)
            If Len(Trim(strTemp)) = 0 Then
                UC_Funs(a).TextBox2.Text = info_Text_E(47)
                UC_Funs(a).TextBox2.ForeColor = Color.FromArgb(124, 124, 124)
            Else
                UC_Funs(a).TextBox2.Text = Trim(strTemp)
                UC_Funs(a).TextBox2.ForeColor = Color.Black
            End If

        Next
    End Sub
    Private Sub WriteValue()
        Dim a As Integer = 0
        Dim k As Integer = 0

        For a = 0 To 19
            ' Each word is split into a low byte (And 255) and a high byte (>> 8). For example 261
            ' becomes 5 and 1, which is the reverse of the sum in ReadValue.
            PLC_Function_Data(a * 12 + 0) = UC_Funs(a).ComboBox1.SelectedIndex And 255
            PLC_Function_Data(a * 12 + 1) = UC_Funs(a).ComboBox1.SelectedIndex >> 8
            PLC_Function_Data(a * 12 + 2) = UC_Funs(a).ComboBox2.SelectedIndex And 255
            PLC_Function_Data(a * 12 + 3) = UC_Funs(a).ComboBox2.SelectedIndex >> 8
            PLC_Function_Data(a * 12 + 6) = UC_Funs(a).ComboBox3.SelectedIndex And 255
            PLC_Function_Data(a * 12 + 7) = UC_Funs(a).ComboBox3.SelectedIndex >> 8
            PLC_Function_Data(a * 12 + 4) = UC_Funs(a).ComboBox4.SelectedIndex And 255
            PLC_Function_Data(a * 12 + 5) = UC_Funs(a).ComboBox4.SelectedIndex >> 8
            PLC_Function_Data(a * 12 + 8) = UC_Funs(a).TrackBar1.Value And 255
            PLC_Function_Data(a * 12 + 9) = UC_Funs(a).TrackBar1.Value >> 8
            ' Only the low byte carries the flags, with the first setEnableInfo argument fixed to
            ' False. The high byte is always cleared.
            PLC_Function_Data(a * 12 + 10) = setEnableInfo(False, UC_Funs(a).CheckBox1.Checked, UC_Funs(a).CheckBox2.Checked)
            PLC_Function_Data(a * 12 + 11) = 0

            ' Text that equals the placeholder is stored empty, even if the user typed it. This
            ' keeps the grey hint from being saved as real content.
            If UC_Funs(a).TextBox1.Text = "" Or UC_Funs(a).TextBox1.Text = Info1(info_Text.输入显示内容) Then
                string2Config("", BigConfig_10000, (20 + a) * 15, 15)
            Else
                string2Config(UC_Funs(a).TextBox1.Text, BigConfig_10000, (20 + a) * 15, 15)
            End If
            ' This mirrors the rule above for the second text area, using its own placeholder.
            If UC_Funs(a).TextBox2.Text = "" Or UC_Funs(a).TextBox2.Text = info_Text_E(47) Then
                string2Config("", BigConfig_20000, (20 + a) * 15, 15)
            Else
                string2Config(UC_Funs(a).TextBox2.Text, BigConfig_20000, (20 + a) * 15, 15)
            End If

        Next
    End Sub

    ''' <summary>
    ''' WriteValue runs before Close so that the values land in the shared buffers. Nothing here
    ''' sends them anywhere else.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        WriteValue()
        Close()
    End Sub
End Class
