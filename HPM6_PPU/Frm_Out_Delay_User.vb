' Edits one output's settings in the shared ThisConfig table, where each output owns five
' consecutive ConfigList entries starting at (outputIndex - 1) * 5. ReadValue copies those entries
' into the controls, and WriteValue copies the controls back. WriteValue packs the period
' checkboxes into a bitmask and encodes the alarm/function choice into the last entry. The form
' reads on Load, writes on FormClosing, and on each re-enable either reloads or writes depending
' on the global ReadValueFlag. Each trackbar is kept in step with a NumericUpDown that shows its
' value divided by ten.
Imports System.Windows.Forms
Imports System
Imports NorleNix.Common
Public Class Frm_Out_Delay_User
    Private ThisConfig As BigConfig
    Dim XQAdd

    ''' <summary>
    ''' True while the user drives the controls. ReadValue clears it so that setting RadioButton1/2
    ''' from code does not make their CheckedChanged handlers reload ComboBox51 and reset its
    ''' selection to 0.
    ''' </summary>
    Dim ByHand As Boolean = True

    Private Sub Frm_Out_Delay_User_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Only the change to enabled does anything; disabling leaves the table alone.
        If Me.Enabled = True Then
            QXShow(Me.Panel2, Me.Panel3, Me.Panel4)
            ' When ReadValueFlag is set, the controls are refreshed from the table and the two
            ' time labels redrawn; otherwise the current control values are saved into the table.
            If ReadValueFlag = True Then
                ReadValue(Microsoft.VisualBasic.Val(Me.Label16.Text))
                Me.Label77.Text = DisTime(CUInt(Me.TrackBar1.Value / 10), 1D)
                Me.Label95.Text = DisTime(CUInt(Me.TrackBar2.Value / 10), 1D)
            Else
                WriteValue(Microsoft.VisualBasic.Val(Me.Label16.Text))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Saving here lets edits reach ThisConfig even if the page is never disabled again.
    ''' </summary>
    Private Sub Frm_Out_Delay_Com_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue(Microsoft.VisualBasic.Val(Me.Label16.Text)) '窗体CLOSE，自动读取界面值
    End Sub
    Private Sub Frm_Out_Delay_Com_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Label16 holds the output number that every later ReadValue/WriteValue call parses with
        ' Val, so it is set before the first read below.
        Me.Label16.Text = DIN16Num
        AddComboItem(Me.ComboBox51, Output_C, Output_TW, Output_E)
        AddComboItem(Me.ComboBox22, Av_C, Av_TW, Av_E)
        Linguister()

        ' ThisConfig must be assigned before ReadValue, which indexes into it.
        ThisConfig = BigConfig_4680
        QXShow(Me.Panel2, Me.Panel3, Me.Panel4)
        ReadValue(Microsoft.VisualBasic.Val(Me.Label16.Text))
    End Sub

    Private Sub ReadValue(ByVal outputIndex As Integer)
        ' The two level checkboxes use the block of the global DIN16Num, compared against
        ' BigConfig_5000 and BigConfig_5500.
        Me.CheckBox12.Checked = readLevel(ThisConfig, 0 + 5 * (DIN16Num - 1), BigConfig_5000, 202)
        Me.CheckBox13.Checked = readLevel(ThisConfig, 0 + 5 * (DIN16Num - 1), BigConfig_5500, 202)

        ' Val turns a blank label into 0, which this maps to output 1, so the block offset never
        ' goes negative here.
        outputIndex = IIf(outputIndex < 1, 1, outputIndex)
        Dim sTemp As UInt16
        Try
            ' Cleared so the radio-button handlers ignore the Checked changes made below.
            ByHand = False

            ' Entry 0 is the period bitmask, decoded into checkboxes after the other controls are
            ' set.
            sTemp = ThisConfig.ConfigList((0 + (outputIndex - 1) * 5)).IndataValue
            ' Entry 4 encodes both list and position. Values of 500 or more select the function
            ' list at value - 500; lower values index the alarm list directly. For example, 503
            ' checks RadioButton2 and selects item 3, while 2 checks RadioButton1 and selects item
            ' 2.
            If ThisConfig.ConfigList(4 + (outputIndex - 1) * 5).IndataValue >= 500 Then
                Me.RadioButton1.Checked = False
                Me.RadioButton2.Checked = True
                Me.ComboBox51.Items.Clear()
                If Language = _Language.简体中文 Then
                    Me.ComboBox51.Items.AddRange(Output_C)
                ElseIf Language = _Language.繁体中文 Then
                    Me.ComboBox51.Items.AddRange(Output_TW)
                Else
                    Me.ComboBox51.Items.AddRange(Output_E)
                End If
                ' The list is refilled first because SelectedIndex is only valid against the new
                ' items.
                Me.ComboBox51.SelectedIndex = ThisConfig.ConfigList(4 + (outputIndex - 1) * 5).IndataValue - 500
            Else
                Me.RadioButton1.Checked = True
                Me.RadioButton2.Checked = False
                Me.ComboBox51.Items.Clear()
                If Language = _Language.简体中文 Then
                    Me.ComboBox51.Items.AddRange(OutputAlarm_C)
                ElseIf Language = _Language.繁体中文 Then
                    Me.ComboBox51.Items.AddRange(OutputAlarm_TW)
                Else
                    Me.ComboBox51.Items.AddRange(OutputAlarm_E)
                End If
                Me.ComboBox51.SelectedIndex = ThisConfig.ConfigList(4 + (outputIndex - 1) * 5).IndataValue
            End If
            ' Entries 1 and 2 are raw trackbar positions in tenths. Setting TrackBar.Value raises
            ' ValueChanged, which updates the paired NumericUpDown.
            Me.ComboBox22.SelectedIndex = ThisConfig.ConfigList(3 + (outputIndex - 1) * 5).IndataValue
            Me.TrackBar1.Value = ThisConfig.ConfigList(1 + (outputIndex - 1) * 5).IndataValue
            Me.TrackBar2.Value = ThisConfig.ConfigList(2 + (outputIndex - 1) * 5).IndataValue

            ' The checkboxes map to bits 0–3 and 5–10, and bit 4 has no checkbox. A stored 65
            ' (bits 0 and 6) checks CheckBox1 and CheckBox7.
            Me.CheckBox1.Checked = (sTemp >> 0) Mod 2 <> 0
            Me.CheckBox2.Checked = (sTemp >> 1) Mod 2 <> 0
            Me.CheckBox3.Checked = (sTemp >> 2) Mod 2 <> 0
            Me.CheckBox4.Checked = (sTemp >> 3) Mod 2 <> 0
            Me.CheckBox6.Checked = (sTemp >> 5) Mod 2 <> 0
            Me.CheckBox7.Checked = (sTemp >> 6) Mod 2 <> 0
            Me.CheckBox8.Checked = (sTemp >> 7) Mod 2 <> 0
            Me.CheckBox9.Checked = (sTemp >> 8) Mod 2 <> 0
            Me.CheckBox10.Checked = (sTemp >> 9) Mod 2 <> 0
            Me.CheckBox11.Checked = (sTemp >> 10) Mod 2 <> 0

            ' The shown value is tenths divided by ten, so 125 gives 12.5. The label gets CUInt of
            ' that, which rounds half to even: 12.5 shows as 12 and 13.5 as 14.
            Me.NumericUpDown1.Value = CDec(Me.TrackBar1.Value / 10)
            Me.Label77.Text = DisTime(CUInt(Me.TrackBar1.Value / 10), 1D)
            Me.NumericUpDown2.Value = CDec(Me.TrackBar2.Value / 10)
            Me.Label95.Text = DisTime(CUInt(Me.TrackBar2.Value / 10), 1D)
            ByHand = True
        Catch ex As System.Exception
            ' Restores ByHand so later user clicks on the radio buttons still swap the list.
            ByHand = True
            ' The reload ends here: under Mono, closing the box enables the page again,
            ' which would read and fail again without end.
            ReadValueFlag = False
            MsgBox(Me.Text & " - ReadValue() Error!" & "", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Public so other pages can save this form's controls into the same five-entry block that
    ''' ReadValue reads.
    ''' </summary>
    Public Sub WriteValue(ByVal outputIndex As Integer)
        Dim ReturnValue As UInt16
        Try
            ' The level checkboxes are written only when UserQX is 9; otherwise the stored levels
            ' stay unchanged.
            If UserQX = 9 Then
                writeLevel(ThisConfig, 0 + 5 * (DIN16Num - 1), BigConfig_5000, 202, CheckBox12.Checked, 5)
                writeLevel(ThisConfig, 0 + 5 * (DIN16Num - 1), BigConfig_5500, 202, CheckBox13.Checked, 5)
            End If
            ' Inverse of the encoding in ReadValue: alarm items store their index and function
            ' items store index + 500. If neither radio is checked, entry 4 keeps its old value.
            If RadioButton1.Checked = True Then
                ThisConfig.ConfigList(4 + (outputIndex - 1) * 5).IndataValue = Me.ComboBox51.SelectedIndex
            ElseIf RadioButton2.Checked = True Then
                ThisConfig.ConfigList(4 + (outputIndex - 1) * 5).IndataValue = Me.ComboBox51.SelectedIndex + 500
            End If
            ThisConfig.ConfigList(3 + (outputIndex - 1) * 5).IndataValue = Me.ComboBox22.SelectedIndex
            ThisConfig.ConfigList(1 + (outputIndex - 1) * 5).IndataValue = Me.TrackBar1.Value
            ThisConfig.ConfigList((2 + (outputIndex - 1) * 5)).IndataValue = Me.TrackBar2.Value


            ' Starting from zero, each checked box ORs in its bit, and the And masks only clear
            ' bits that are already clear. So bit 4 is always written as 0, and checking CheckBox1
            ' and CheckBox7 yields 1 Or 64 = 65.
            ReturnValue = 0
            ReturnValue = CType(IIf(CheckBox1.Checked = True, ReturnValue Or 1, ReturnValue And &HFFFE&), UInt16)
            ReturnValue = CType(IIf(CheckBox2.Checked = True, ReturnValue Or 2, ReturnValue And &HFFFD&), UInt16)
            ReturnValue = CType(IIf(CheckBox3.Checked = True, ReturnValue Or 4, ReturnValue And &HFFFB&), UInt16)
            ReturnValue = CType(IIf(CheckBox4.Checked = True, ReturnValue Or 8, ReturnValue And &HFFF7&), UInt16)
            ReturnValue = CType(IIf(CheckBox6.Checked = True, ReturnValue Or 32, ReturnValue And &HFFDF&), UInt16)
            ReturnValue = CType(IIf(CheckBox7.Checked = True, ReturnValue Or 64, ReturnValue And &HFFBF&), UInt16)
            ReturnValue = CType(IIf(CheckBox8.Checked = True, ReturnValue Or 128, ReturnValue And &HFF7F&), UInt16)
            ReturnValue = CType(IIf(CheckBox9.Checked = True, ReturnValue Or 256, ReturnValue And &HFEFF&), UInt16)
            ReturnValue = CType(IIf(CheckBox10.Checked = True, ReturnValue Or 512, ReturnValue And &HFDFF&), UInt16)
            ReturnValue = CType(IIf(CheckBox11.Checked = True, ReturnValue Or 1024, ReturnValue And &HFBFF&), UInt16)
            ThisConfig.ConfigList((0 + (outputIndex - 1) * 5)).IndataValue = ReturnValue
        Catch ex As System.Exception
            MsgBox(Me.Text & " - WriteValue() Error!" & "", MsgBoxStyle.Information, "提示")
        End Try
    End Sub
    ''' <summary>
    ''' Also handles ValueChanged, so changes made by ReadValue or NumericUpDown1 refresh the
    ''' display too. Setting NumericUpDown1 runs its handler, which writes the same position back to
    ''' the trackbar; because that value is unchanged, the round trip stops.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll, TrackBar1.ValueChanged
        Me.NumericUpDown1.Value = CDec(Me.TrackBar1.Value / 10)
        Me.Label77.Text = DisTime(CUInt(Me.TrackBar1.Value / 10), 1D)
    End Sub

    ''' <summary>
    ''' Same pairing for TrackBar2, NumericUpDown2 and Label95.
    ''' </summary>
    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll, TrackBar2.ValueChanged
        Me.NumericUpDown2.Value = CDec(Me.TrackBar2.Value / 10)
        Me.Label95.Text = DisTime(CUInt(Me.TrackBar2.Value / 10), 1D)
    End Sub

    ''' <summary>
    ''' Sets captions for simplified Chinese, traditional Chinese, or English for any other Language
    ''' value. The period captions are numbered 1 to 10 in bit order, skipping bit 4.
    ''' </summary>
    Public Sub Linguister()

        If Language = _Language.简体中文 Then
            CheckBox12.Text = "技术员"
            CheckBox13.Text = "操作员"

            GroupBox2.Text = "自定义时间段配置内容"
            GroupBox1.Text = "S2"
            GroupBox3.Text = "S1"
            Label24.Text = "延时有效时间"
            Label25.Text = "有效时间"

            GroupBox4.Text = "有效时间段"
            CheckBox1.Text = "1 待机"
            CheckBox2.Text = "2 起动输出"
            CheckBox3.Text = "3 起动等待"
            CheckBox4.Text = "4 带载稳定"
            CheckBox6.Text = "5 瞬态故障"
            CheckBox7.Text = "6 正在运行"
            CheckBox8.Text = "7 高速散热"
            CheckBox9.Text = "8 停机输出"
            CheckBox10.Text = "9 停机等待"
            CheckBox11.Text = "10 停机失败"

            RadioButton1.Text = "报警"
            RadioButton2.Text = "功能"
        ElseIf Language = _Language.繁体中文 Then

            CheckBox12.Text = "技術員"
            CheckBox13.Text = "操作員"

            GroupBox2.Text = "自定義時間段配置內容"
            GroupBox1.Text = "S2"
            GroupBox3.Text = "S1"
            Label24.Text = "延時有效時間"
            Label25.Text = "有效時間"

            GroupBox4.Text = "有效時間段"
            CheckBox1.Text = "1 待機"
            CheckBox2.Text = "2 起動輸出"
            CheckBox3.Text = "3 起動等待"
            CheckBox4.Text = "4 帶載穩定"
            CheckBox6.Text = "5 瞬態故障"
            CheckBox7.Text = "6 正在運行"
            CheckBox8.Text = "7 高速散熱"
            CheckBox9.Text = "8 停機輸出"
            CheckBox10.Text = "9 停機等待"
            CheckBox11.Text = "10 停機失敗"

            RadioButton1.Text = "報警"
            RadioButton2.Text = "功能"
        Else
            CheckBox12.Text = "Technician"
            CheckBox13.Text = "Operator"

            GroupBox2.Text = "Custom time output"
            GroupBox1.Text = "S2"
            GroupBox3.Text = "S1"
            Label24.Text = "Delay Active Time"
            Label25.Text = "Active Time"

            GroupBox4.Text = "Active Time"
            CheckBox1.Text = "1 Standby"
            CheckBox2.Text = "2 Cranking Output"
            CheckBox3.Text = "3 Crank waitting"
            CheckBox4.Text = "4 Loading Stable"
            CheckBox6.Text = "5 Transient Fault"
            CheckBox7.Text = "6 Running"
            CheckBox8.Text = "7 Cooling"
            CheckBox9.Text = "8 Stop Output"
            CheckBox10.Text = "9 Stop waitting"
            CheckBox11.Text = "10 Stop Failure"


            RadioButton1.Text = "Alarm"
            RadioButton2.Text = "Function"

        End If



    End Sub

    ''' <summary>
    ''' Multiplies by ten to get the trackbar position, so the NumericUpDown range must map inside
    ''' the trackbar range, which TrackBar.Value enforces.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        Me.TrackBar1.Value = CDec(Me.NumericUpDown1.Value * 10)
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        Me.TrackBar2.Value = CDec(Me.NumericUpDown2.Value * 10)
    End Sub

    ''' <summary>
    ''' A user switch to alarm mode reloads ComboBox51 with the alarm names and selects the first.
    ''' ByHand skips this while ReadValue sets the radios.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If ByHand = True Then
            Me.ComboBox51.Items.Clear()
            AddComboItem(Me.ComboBox51, OutputAlarm_C, OutputAlarm_TW, OutputAlarm_E)
            Me.ComboBox51.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Same for function mode, using the Output_* names.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If ByHand = True Then
            Me.ComboBox51.Items.Clear()
            AddComboItem(Me.ComboBox51, Output_C, Output_TW, Output_E)
            Me.ComboBox51.SelectedIndex = 0
        End If
    End Sub
End Class
