' Shows a live monitor block from RealTimeData on a timer and lets the user write single values
' back into it. Timer1_Tick formats the date, the time, plain counters and tenths-scaled two-word
' values while a USB or main connection is up, and shows placeholders otherwise. Each set handler
' fills the shared JZDataBuf and then stores a target address in ComCmd.WriteJZData, so the buffer
' is complete before the address is set. Every handler except the clear ones does nothing while
' WriteJZData is above zero. A handler's offset matches the RealTimeData index of the label it
' edits, so offset 134 writes the slot the date label reads.
Imports NorleNix.Common
Imports NorleNix.SharedFun

Partial Public Class Frm_TimeAdjust
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Repaints every label on each tick. The live branch runs when UsbConn is 1 or 3 or MainConn
    ''' is set; any other state shows placeholders, so stale numbers are not left on screen after a
    ''' disconnect.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If UsbConn = 1 Or MainConn Or UsbConn = 3 Then
            ' Each part keeps only the last two characters of the stored value and pads them to
            ' two digits, so a year value of 5 shows as 2005 and 124 shows as 2024. The weekday
            ' number at index 137 is shown raw in parentheses.
            Date_Label.Text = "20" & Format(Val(Microsoft.VisualBasic.Right(CStr(RealTimeData(134)), 2)), "00") & "-" & Format(Val(Microsoft.VisualBasic.Right(CStr(RealTimeData(135)), 2)), "00") & "-" & Format(Val(Microsoft.VisualBasic.Right(CStr(RealTimeData(136)), 2)), "00") & "(" & CStr(RealTimeData(137)) & ")"
            Time_Label.Text = Format(Val(Microsoft.VisualBasic.Right(CStr(RealTimeData(138)), 2)), "00") & ":" & Format(Val(Microsoft.VisualBasic.Right(CStr(RealTimeData(139)), 2)), "00") & ":" & Format(Val(Microsoft.VisualBasic.Right(CStr(RealTimeData(140)), 2)), "00")

            ' Two adjacent words are combined with the higher index passed first, then divided by
            ' 10 for one decimal place. A result of 70000 shows as 7000.0. The set handlers below
            ' write this same pair low word first.
            _Run_Label_0.Text = Format(CU16toInt32(RealTimeData(109), RealTimeData(108), False) / 10, "0.0")
            ' Index 111 and the other single-word slots below are shown unscaled, with no decimal.
            _Run_Label_1.Text = CStr(RealTimeData(111))
            _Run_Label_2.Text = Format(CU16toInt32(RealTimeData(113), RealTimeData(112), False) / 10, "0.0")
            _Run_Label_3.Text = Format(CU16toInt32(RealTimeData(115), RealTimeData(114), False) / 10, "0.0")
            _Run_Label_4.Text = Format(CU16toInt32(RealTimeData(117), RealTimeData(116), False) / 10, "0.0")

            Label5.Text = CStr(RealTimeData(110))

            Label16.Text = Format(CU16toInt32(RealTimeData(231), RealTimeData(230), False) / 10, "0.0")
            Label3.Text = CStr(RealTimeData(233))
            Label14.Text = Format(CU16toInt32(RealTimeData(235), RealTimeData(234), False) / 10, "0.0")
            Label34.Text = CStr(RealTimeData(232))
            Label39.Text = Format(CU16toInt32(RealTimeData(237), RealTimeData(236), False) / 10, "0.0")
            Label41.Text = Format(CU16toInt32(RealTimeData(239), RealTimeData(238), False) / 10, "0.0")

            Label15.Text = Format(CU16toInt32(RealTimeData(243), RealTimeData(242), False) / 10, "0.0")
            Label7.Text = CStr(RealTimeData(245))
            Label13.Text = Format(CU16toInt32(RealTimeData(247), RealTimeData(246), False) / 10, "0.0")

            Label46.Text = CStr(RealTimeData(244))
            Label55.Text = Format(CU16toInt32(RealTimeData(249), RealTimeData(248), False) / 10, "0.0")
            Label53.Text = Format(CU16toInt32(RealTimeData(251), RealTimeData(250), False) / 10, "0.0")

        Else
            ' The date, the time and the first label of each group get X placeholders, and the
            ' rest get dashes.
            Date_Label.Text = "XXXX-XX-XX"
            Time_Label.Text = "XX:XX:XX"

            _Run_Label_0.Text = "XX"
            _Run_Label_1.Text = "---"
            _Run_Label_2.Text = "---"
            _Run_Label_3.Text = "---"
            _Run_Label_4.Text = "---"

            Label5.Text = "---"

            Label16.Text = "XX"
            Label3.Text = "---"
            Label14.Text = "---"
            Label34.Text = "---"
            Label39.Text = "---"
            Label41.Text = "---"

            Label15.Text = "XX"
            Label7.Text = "---"
            Label13.Text = "---"
            Label46.Text = "---"
            Label55.Text = "---"
            Label53.Text = "---"

        End If
    End Sub
    '----------------------------------------
    '1.TimeSet
    Private Sub TimeSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeSet_Command.Click

        ' Proceeds only when WriteJZData is zero or below. A nonzero address means an earlier
        ' write is still queued, so this click is dropped and the earlier buffer is not
        ' overwritten.
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ' Seven elements, 0 to 6, in the same order as indices 134 to 140 that the tick displays.
        ReDim JZDataBuf(6)
        ' Keeps two year digits, for example 2024 gives "24" and then 24, which matches the "20"
        ' prefix the tick adds back.
        JZDataBuf(0) = Val(DateTimePicker1.Value.Year.ToString.Substring(2))
        JZDataBuf(1) = DateTimePicker1.Value.Month
        JZDataBuf(2) = DateTimePicker1.Value.Day
        ' DayOfWeek converts to 0 for Sunday through 6 for Saturday. The date comes from
        ' DateTimePicker1 and the time from DateTimePicker2.
        JZDataBuf(3) = DateTimePicker1.Value.DayOfWeek
        JZDataBuf(4) = DateTimePicker2.Value.Hour
        JZDataBuf(5) = DateTimePicker2.Value.Minute
        JZDataBuf(6) = DateTimePicker2.Value.Second

        ' Shifting ModAddr left 16 puts it above the low word, so ModAddr 2 adds 131072 to
        ' Addr_Monitor + 134.
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 134
    End Sub

    '2.Calendar_PC
    Private Sub PCTime_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PCTime_Command.Click

        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(6)
        ' Reads the clock once so that all seven fields come from one instant. Separate reads
        ' could straddle a second or minute rollover and give a mixed time.
        Dim pcNow As DateTime = DateTime.Now
        JZDataBuf(0) = Val((pcNow.Year.ToString.Substring(2))) '年份后两位
        JZDataBuf(1) = pcNow.Month
        JZDataBuf(2) = pcNow.Day
        JZDataBuf(3) = pcNow.DayOfWeek
        JZDataBuf(4) = pcNow.Hour
        JZDataBuf(5) = pcNow.Minute
        JZDataBuf(6) = pcNow.Second
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 134
        ' Of the handlers here, only this one sets WriteJZTime alongside the address.
        ComCmd.WriteJZTime = True '更新自输入时间
    End Sub

    '3.Runtime
    Private Sub RuntimeSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RuntimeSet_Command.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(1)
        ' Scales by 10 and splits the result into two 16-bit words. For 7000.0, 70000 gives a low
        ' word of 4464 (70000 - 65536) and a high word of 1. For 12.3, 123 gives 123 and 0.
        JZDataBuf(0) = CLng(NumericUpDown5.Value * 10&) And &HFFFF&
        JZDataBuf(1) = CLng(NumericUpDown5.Value * 10&) >> 16

        ' Offset 108 is the pair shown in _Run_Label_0.
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 108
    End Sub

    '4.Run Number
    Private Sub RunNumSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunNumSet_Command.Click

        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(0)
        ' A single-word write with no scaling. The decimal Value is converted on assignment, and
        ' offset 111 matches _Run_Label_1.
        JZDataBuf(0) = NumericUpDown1.Value

        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 111
    End Sub

    '5.Run Energy
    Private Sub RunEnergySet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunEnergySet_Command.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(1)
        ' Same two-word split as the runtime handler, aimed at the pair that _Run_Label_2 shows.
        JZDataBuf(0) = CLng(NumericUpDown2.Value * 10&) And &HFFFF&
        JZDataBuf(1) = CLng(NumericUpDown2.Value * 10&) >> 16
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 112
    End Sub

    '6.6-7.Supply_Energy,Demand_Energy
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(1)
        JZDataBuf(0) = CLng(NumericUpDown7.Value * 10&) And &HFFFF&
        JZDataBuf(1) = CLng(NumericUpDown7.Value * 10&) >> 16
        ' Offset 114 is the _Run_Label_3 pair.
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 114
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(1)
        JZDataBuf(0) = CLng(NumericUpDown4.Value * 10&) And &HFFFF&
        JZDataBuf(1) = CLng(NumericUpDown4.Value * 10&) >> 16
        ' Offset 116 is the _Run_Label_4 pair.
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 116
    End Sub

    '8.Remote_PowerFactor
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(1)
        JZDataBuf(0) = CLng(NumericUpDown8.Value * 10&) And &HFFFF&
        JZDataBuf(1) = CLng(NumericUpDown8.Value * 10&) >> 16
        ' Offset 230 is the pair that Label16 shows.
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 230
    End Sub

    '9.StartupNumber
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(0)
        JZDataBuf(0) = NumericUpDown3.Value

        ' Offset 233 is shown unscaled by Label3.
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 233
    End Sub

    '10.Supply_PowerFactor
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(1)
        JZDataBuf(0) = CLng(NumericUpDown10.Value * 10&) And &HFFFF&
        JZDataBuf(1) = CLng(NumericUpDown10.Value * 10&) >> 16
        ' Offset 234 is the Label14 pair.
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 234
    End Sub

    '11.Demand_PowerFactor
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(1)
        JZDataBuf(0) = CLng(NumericUpDown13.Value * 10&) And &HFFFF&
        JZDataBuf(1) = CLng(NumericUpDown13.Value * 10&) >> 16
        ' Offset 242 is the Label15 pair.
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 242
    End Sub

    '12.Reactive_KVarNumber
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(0)
        JZDataBuf(0) = NumericUpDown12.Value
        ' Offset 245 is the single word shown by Label7.
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 245
    End Sub

    '13.Reactive_PowerFactor
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(1)
        JZDataBuf(0) = CLng(NumericUpDown11.Value * 10&) And &HFFFF&
        JZDataBuf(1) = CLng(NumericUpDown11.Value * 10&) >> 16
        ' Offset 246 is the Label13 pair.
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 246
    End Sub

    '14.Control_CurrentRation
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(0)
        JZDataBuf(0) = NumericUpDown6.Value
        ' Offset 110 is the single word shown by Label5.
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 110
    End Sub


    '15.Apparent_PowerFactor
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(0)
        JZDataBuf(0) = NumericUpDown14.Value
        ' Offset 232 is the single word shown by Label34.
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 232
    End Sub

    '16.Apparent_KVAR
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(1)
        JZDataBuf(0) = CLng(NumericUpDown15.Value * 10&) And &HFFFF&
        JZDataBuf(1) = CLng(NumericUpDown15.Value * 10&) >> 16
        ' Offset 236 is the Label39 pair.
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 236
    End Sub

    '17.Total_KVS
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(1)
        JZDataBuf(0) = CLng(NumericUpDown16.Value * 10&) And &HFFFF&
        JZDataBuf(1) = CLng(NumericUpDown16.Value * 10&) >> 16
        ' Offset 238 is the Label41 pair.
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 238
    End Sub

    '18.Power_FactorDivision
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(0)
        JZDataBuf(0) = NumericUpDown18.Value
        ' Offset 244 is the single word shown by Label46.
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 244
    End Sub


    '19.Engine_PumpPressure
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(1)
        JZDataBuf(0) = CLng(NumericUpDown21.Value * 10&) And &HFFFF&
        JZDataBuf(1) = CLng(NumericUpDown21.Value * 10&) >> 16
        ' Offset 248 is the Label55 pair.
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 248
    End Sub

    '20, 'Engine_TurboPressure enum_G
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(1)
        JZDataBuf(0) = CLng(NumericUpDown20.Value * 10&) And &HFFFF&
        JZDataBuf(1) = CLng(NumericUpDown20.Value * 10&) >> 16
        ' Offset 250 is the Label53 pair.
        ComCmd.WriteJZData = (ModAddr << 16) + Addr_Monitor + 250
    End Sub

    '统计清零
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The clear handlers write the fixed value 21930: two words for the total here, and one
        ' word in the three below. They use an Addr_Adjust constant as the address directly,
        ' without ModAddr or Addr_Monitor.
        ReDim JZDataBuf(1)
        JZDataBuf(0) = 21930
        JZDataBuf(1) = 21930
        ComCmd.WriteJZData = Addr_Adjust_ClearTotKW
    End Sub

    ''' <summary>
    ''' Writes the same one-word value to the ClearTotDATA address.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ReDim JZDataBuf(0)
        JZDataBuf(0) = 21930
        ComCmd.WriteJZData = Addr_Adjust_ClearTotDATA
    End Sub

    ''' <summary>
    ''' Writes the same one-word value to the ClearAData address.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ReDim JZDataBuf(0)
        JZDataBuf(0) = 21930
        ComCmd.WriteJZData = Addr_Adjust_ClearAData
    End Sub

    ''' <summary>
    ''' Writes the same one-word value to the ClearBData address.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ReDim JZDataBuf(0)
        JZDataBuf(0) = 21930
        ComCmd.WriteJZData = Addr_Adjust_ClearBData
    End Sub


End Class
