' Shows and edits the GOV and AVR centre and range settings held in entries 12, 13, 39 and 40 of
' BigConfig_2400, along with a technician and an operator checkbox for each entry. ReadValue
' copies the stored values into the controls on load and when the form is re-enabled. WriteValue
' copies them back on close, or on re-enable when ReadValueFlag is false. Each slider is paired
' with a NumericUpDown at a 100-to-1 scale. Each Set button puts one slider value in JZDataBuf and
' sets WriteJZData to that entry's offset from Addr_Config_Sync. A timer refreshes live readings
' while a connection is up, and the shared ReadSyncConfig flag stays True from load until
' FormClosing.
Imports NorleNix
Imports NorleNix.Common
Imports NorleNix.Common.ComCmd
Imports NorleNix.SharedFun

Public Class Frm_GOVAVR
    ''' <summary>
    ''' Captions are set before QXShow and ReadValue, and the timer starts only after the controls
    ''' hold the stored values.
    ''' </summary>
    Private Sub Frm_GOVAVR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        QXShow(UserLevel_PL, Panel2, Panel3)

        ReadValue()

        Timer1.Enabled = True

        NorleNix.Common.ComCmd.ReadSyncConfig = True
    End Sub
    ''' <summary>
    ''' Runs on both enabling and disabling but acts only when the form becomes enabled;
    ''' ReadValueFlag then decides whether stored values overwrite the controls or the controls
    ''' overwrite the stored values.
    ''' </summary>
    Private Sub Frm_GOVAVR_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then

            QXShow(UserLevel_PL, Panel2, Panel3)
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Edits are saved into the config entries before the timer stops, so closing keeps the last
    ''' slider positions whatever the user level.
    ''' </summary>
    Private Sub Frm_GOVAVR_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue()
        Timer1.Enabled = False
        NorleNix.Common.ComCmd.ReadSyncConfig = False
    End Sub
    ''' <summary>
    ''' Each User1 checkbox is read against BigConfig_5000 and each User2 checkbox against
    ''' BigConfig_5500, using the same BigConfig_2400 entry index and 95 for both. Any exception
    ''' ends the sub silently, so controls after the failing line keep their old state.
    ''' </summary>
    Private Sub ReadValue()

        Try

            User1_CB1.Checked = readLevel(BigConfig_2400, 12, BigConfig_5000, 95)
            User2_CB1.Checked = readLevel(BigConfig_2400, 12, BigConfig_5500, 95)

            User1_CB2.Checked = readLevel(BigConfig_2400, 13, BigConfig_5000, 95)
            User2_CB2.Checked = readLevel(BigConfig_2400, 13, BigConfig_5500, 95)

            User1_CB3.Checked = readLevel(BigConfig_2400, 39, BigConfig_5000, 95)
            User2_CB3.Checked = readLevel(BigConfig_2400, 39, BigConfig_5500, 95)

            User1_CB4.Checked = readLevel(BigConfig_2400, 40, BigConfig_5000, 95)
            User2_CB4.Checked = readLevel(BigConfig_2400, 40, BigConfig_5500, 95)

            ' A stored value outside a slider's range is held to that slider's nearest limit.
            TrackBar1.Value = InTrackRange(TrackBar1, BigConfig_2400.ConfigList(12).IndataValue)
            TrackBar2.Value = InTrackRange(TrackBar2, BigConfig_2400.ConfigList(13).IndataValue)
            TrackBar3.Value = InTrackRange(TrackBar3, BigConfig_2400.ConfigList(39).IndataValue)
            TrackBar4.Value = InTrackRange(TrackBar4, BigConfig_2400.ConfigList(40).IndataValue)

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Both limits are widened to Long before comparing. With Minimum 0 and Maximum 1000, 1500
    ''' gives 1000 and -3 gives 0, so the TrackBar.Value setter never gets an out-of-range value,
    ''' which it would reject with an exception.
    ''' </summary>
    Private Function InTrackRange(ByVal tb As System.Windows.Forms.TrackBar, ByVal v As Long) As Integer
        Return CInt(Math.Max(CLng(tb.Minimum), Math.Min(CLng(tb.Maximum), v)))
    End Function
    Private Sub WriteValue()

        Try
            ' Permission levels are written only when UserQX is 9; at any other level only the
            ' slider values below are stored.
            If UserQX = 9 Then
                writeLevel(BigConfig_2400, 12, BigConfig_5000, 95, User1_CB1.Checked, 1)
                writeLevel(BigConfig_2400, 12, BigConfig_5500, 95, User2_CB1.Checked, 1)
                writeLevel(BigConfig_2400, 13, BigConfig_5000, 95, User1_CB2.Checked, 1)
                writeLevel(BigConfig_2400, 13, BigConfig_5500, 95, User2_CB2.Checked, 1)
                writeLevel(BigConfig_2400, 39, BigConfig_5000, 95, User1_CB3.Checked, 1)
                writeLevel(BigConfig_2400, 39, BigConfig_5500, 95, User2_CB3.Checked, 1)
                writeLevel(BigConfig_2400, 40, BigConfig_5000, 95, User1_CB4.Checked, 1)
                writeLevel(BigConfig_2400, 40, BigConfig_5500, 95, User2_CB4.Checked, 1)
            End If

            ' Slider values are stored whatever the user level, but an exception in an earlier
            ' writeLevel call skips these assignments.
            BigConfig_2400.ConfigList(12).IndataValue = TrackBar1.Value
            BigConfig_2400.ConfigList(13).IndataValue = TrackBar2.Value
            BigConfig_2400.ConfigList(39).IndataValue = TrackBar3.Value
            BigConfig_2400.ConfigList(40).IndataValue = TrackBar4.Value

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The buffer is resized to one element and filled before WriteJZData is set, so the value is
    ''' already in place when the address Addr_Config_Sync + 12 is published. Buttons 2 to 4 do the
    ''' same for entries 13, 39 and 40.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = TrackBar1.Value
        NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 12
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = TrackBar2.Value
        NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 13
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = TrackBar3.Value
        NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 39
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = TrackBar4.Value
        NorleNix.Common.ComCmd.WriteJZData = 0 + Addr_Config_Sync + 40
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Readings are shown when MainConn is true or UsbConn is 1 or 3; otherwise every reading
        ' shows "---".
        If (MainConn Or UsbConn = 1 Or UsbConn = 3) = True Then
            Try
                ' The first figure is ModValue/100 and the bracketed mA figure is ModValue/10/10,
                ' which is the same quantity, so a ModValue of 250 shows "2.50(2.5mA)". Label11
                ' uses this formula for entry 39.
                Label25.Text = Format(BigConfig_2400.ConfigList(12).ModValue / 100, "###0.00") + "(" + CStr(BigConfig_2400.ConfigList(12).ModValue / 10 / 10) + "mA)"

                ' The range figure is (ModValue/200 + 0.5) * 2, so a ModValue of 250 gives (1.25 +
                ' 0.5) * 2 = 3.5 and shows "2.50(±3.5mA)". Label7 uses this formula for entry 40.
                Label9.Text = Format(BigConfig_2400.ConfigList(13).ModValue / 100, "0.00") + "(±" + CStr((BigConfig_2400.ConfigList(13).ModValue / 10 / 20 + 0.5) * 2) + "mA)"

                Label11.Text = Format(BigConfig_2400.ConfigList(39).ModValue / 100, "###0.00") + "(" + CStr(BigConfig_2400.ConfigList(39).ModValue / 10 / 10) + "mA)"

                Label7.Text = Format(BigConfig_2400.ConfigList(40).ModValue / 100, "0.00") + "(±" + CStr((BigConfig_2400.ConfigList(40).ModValue / 10 / 20 + 0.5) * 2) + "mA)"

                ' Frequency is held in hundredths of a hertz, so 5000 shows as "50.00Hz".
                Label2.Text = Format(RealTimeData(43) / 100, "##0.00") + "Hz"
                ' Each voltage joins two adjacent RealTimeData words through CU16toInt32 and then
                ' divides by 10, so a joined value of 2305 shows "230.5V". Labels 16 to 18 use
                ' words 34 to 39, and Labels 22 to 24 use words 28 to 33.
                Label16.Text = Format(CU16toInt32(RealTimeData(35), RealTimeData(34), True) / 10, "0.0") + "V"
                Label17.Text = Format(CU16toInt32(RealTimeData(37), RealTimeData(36), True) / 10, "0.0") + "V"
                Label18.Text = Format(CU16toInt32(RealTimeData(39), RealTimeData(38), True) / 10, "0.0") + "V"

                Label22.Text = Format(CU16toInt32(RealTimeData(29), RealTimeData(28), True) / 10, "0.0") + "V"
                Label23.Text = Format(CU16toInt32(RealTimeData(31), RealTimeData(30), True) / 10, "0.0") + "V"
                Label24.Text = Format(CU16toInt32(RealTimeData(33), RealTimeData(32), True) / 10, "0.0") + "V"
            Catch ex As Exception
                ' The message is prefixed with the form's caption.
                MsgBox(Text + ex.Message.ToString, MsgBoxStyle.Information, "提示")
            End Try
        Else
            Label25.Text = "---"
            Label9.Text = "---"
            Label11.Text = "---"
            Label7.Text = "---"
            Label2.Text = "---"

            Label16.Text = "---"
            Label17.Text = "---"
            Label18.Text = "---"
            Label22.Text = "---"
            Label23.Text = "---"
            Label24.Text = "---"
        End If
    End Sub

    ''' <summary>
    ''' Slider units are hundredths, so a value of 250 shows "2.50(2.5mA)" and puts 2.5 into
    ''' NumericUpDown1. That control's handler then writes 250 back. Both controls raise
    ''' ValueChanged only when the value actually changes, so the round trip ends there.
    ''' </summary>
    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        Label12.Text = Format(TrackBar1.Value / 100, "###0.00") + "(" + CStr(TrackBar1.Value / 10 / 10) + "mA)"

        ' Setting a NumericUpDown value outside its Minimum and Maximum throws, so its range must
        ' cover this slider's range divided by 100.
        NumericUpDown1.Value = TrackBar1.Value / 100
    End Sub

    ''' <summary>
    ''' Uses the same range formula as the live display, so a slider value of 250 shows
    ''' "2.50(±3.5mA)".
    ''' </summary>
    Private Sub TrackBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.ValueChanged
        Label10.Text = Format(TrackBar2.Value / 100, "0.00") + "(±" + CStr((TrackBar2.Value / 10 / 20 + 0.5) * 2) + "mA)"

        NumericUpDown2.Value = TrackBar2.Value / 100
    End Sub

    Private Sub TrackBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.ValueChanged
        Label8.Text = Format(TrackBar3.Value / 100, "###0.00") + "(" + CStr(TrackBar3.Value / 10 / 10) + "mA)"

        NumericUpDown3.Value = TrackBar3.Value / 100
    End Sub

    Private Sub TrackBar4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar4.ValueChanged
        Label4.Text = Format(TrackBar4.Value / 100, "0.00") + "(±" + CStr((TrackBar4.Value / 10 / 20 + 0.5) * 2) + "mA)"

        NumericUpDown4.Value = TrackBar4.Value / 100
    End Sub


    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' The Decimal product is converted implicitly to Integer with round-half-to-even, so 2.505
        ' gives 250.5 and becomes 250. The result must lie within the TrackBar's Minimum and
        ' Maximum, or the setter throws.
        TrackBar1.Value = NumericUpDown1.Value * 100
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        TrackBar2.Value = NumericUpDown2.Value * 100
    End Sub

    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        TrackBar3.Value = NumericUpDown3.Value * 100
    End Sub

    Private Sub NumericUpDown4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown4.ValueChanged
        TrackBar4.Value = NumericUpDown4.Value * 100
    End Sub
    ''' <summary>
    ''' Any Language value other than the two Chinese options falls back to the English captions.
    ''' </summary>
    Public Sub Linguister() '多语言函数
        If Language = Common._Language.简体中文 Then
            User1_CB1.Text = "技术员"
            User1_CB2.Text = "技术员"
            User1_CB3.Text = "技术员"
            User1_CB4.Text = "技术员"

            User2_CB1.Text = "操作员"
            User2_CB2.Text = "操作员"
            User2_CB3.Text = "操作员"
            User2_CB4.Text = "操作员"
            GroupBox2.Text = "调速控制(GOV)"                               '调速控制(GOV)
            GroupBox3.Text = "中心(SW1)"                        '中心(SW1)
            GroupBox4.Text = "范围(SW2)"                       '范围(SW2)
            Button1.Text = "设置" '设置
            Button2.Text = "设置" '设置
            Label1.Text = "发电机频率"  '发电机频率
            GroupBox1.Text = "调压控制(AVR)"                    '调压控制(AVR)
            GroupBox5.Text = "中心(SW1)"                      '中心(SW1)
            GroupBox6.Text = "范围(SW2)"                     '范围(SW2)
            Button3.Text = "设置" '设置
            Button4.Text = "设置" '设置
        ElseIf Language = Common._Language.繁体中文 Then
            User1_CB1.Text = "技術員"
            User1_CB2.Text = "技術員"
            User1_CB3.Text = "技術員"
            User1_CB4.Text = "技術員"

            User2_CB1.Text = "操作員"
            User2_CB2.Text = "操作員"
            User2_CB3.Text = "操作員"
            User2_CB4.Text = "操作員"
            GroupBox2.Text = "調速控制(GOV)"                               '调速控制(GOV)
            GroupBox3.Text = "中心(SW1)"                        '中心(SW1)
            GroupBox4.Text = "範圍(SW2)"                       '范围(SW2)
            Button1.Text = "設置" '设置
            Button2.Text = "設置" '设置
            Label1.Text = "發電機頻率"  '发电机频率
            GroupBox1.Text = "調壓控制(AVR)"                    '调压控制(AVR)
            GroupBox5.Text = "中心(SW1)"                      '中心(SW1)
            GroupBox6.Text = "範圍(SW2)"                     '范围(SW2)
            Button3.Text = "設置" '设置
            Button4.Text = "設置" '设置
        Else
            User1_CB1.Text = "Technician"
            User1_CB2.Text = "Technician"
            User1_CB3.Text = "Technician"
            User1_CB4.Text = "Technician"

            User2_CB1.Text = "Operator"
            User2_CB2.Text = "Operator"
            User2_CB3.Text = "Operator"
            User2_CB4.Text = "Operator"
            GroupBox2.Text = "GOV"                               '调速控制(GOV)
            GroupBox3.Text = "Center(SW1)"                        '中心(SW1)
            GroupBox4.Text = "Range(SW2)"                       '范围(SW2)
            Button1.Text = "Set" '设置
            Button2.Text = "Set" '设置
            Label1.Text = "Energry Fre"  '发电机频率
            GroupBox1.Text = "AVR"                    '调压控制(AVR)
            GroupBox5.Text = "Center(SW1)"                      '中心(SW1)
            GroupBox6.Text = "Range(SW2)"                     '范围(SW2)
            Button3.Text = "Set" '设置
            Button4.Text = "Set" '设置
        End If
    End Sub
End Class
