' Calibration handlers for the voltage/current form: each button turns an entered reference value
' and the live reading into new gain coefficients, checks them, and queues them for writing. Every
' handler follows the same order. It returns while ComCmd.WriteJZData is nonzero, resizes and
' fills the shared JZDataBuf, and rejects any value outside 7000 to 13000. Only then does it set
' ComCmd.WriteJZData to the starting address. Coefficient indices in JZSJData match the address
' offsets written, so JZSJData(12) goes to 12 + Addr_Config_Adjust. The radio-button handlers
' switch NumericUpDown31 and NumericUpDown33 between a ±25 three-decimal range and a ±1000 integer
' range, and Button42 reads NumericUpDown31 according to which of its radio buttons is checked.
Imports NorleNix.Common
Imports NorleNix.SharedFun
Partial Public Class Frm_Calibrate_VoltCurrent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These five entry controls supply the references for the single-channel handlers and for
    ''' Button34, which reads four of them at once.
    ''' </summary>
    Friend WithEvents NumericUpDown27 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown28 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown29 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown25 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown32 As UserControl.MyNumericUpDown

    ''' <summary>
    ''' Recalibrates six channels in one write, using JZSJData(6) to JZSJData(11) and addresses 6 to
    ''' 11 past Addr_Config_Adjust.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim myEx As Exception
        ' A nonzero ComCmd.WriteJZData means a write is still pending, so the click is ignored
        ' rather than overwriting JZDataBuf while it is in use.
        If ComCmd.WriteJZData > 0 Then Exit Sub
        Try
            ' The buffer is sized to six entries, one per address from 6 to 11.
            ReDim JZDataBuf(6 - 1)

            ' New coefficient = reference × 10 × old coefficient ÷ reading, where the reading
            ' combines two adjacent RealTimeData words. Abs(x - 1) + 1 equals x for x ≥ 1 and is
            ' never below 1, so a zero reading cannot divide by zero. For example, entry 220.0,
            ' old coefficient 10000 and reading 2150 give 2200 × 10000 / 2150 ≈ 10232.
            JZDataBuf(0) = (NumericUpDown8.Value * 10) * JZSJData(6) / ((Math.Abs(CU16toUInt32(RealTimeData(29), RealTimeData(28)) - 1) + 1))  '(UDC发电机电压A)
            JZDataBuf(1) = (NumericUpDown7.Value * 10) * JZSJData(7) / ((Math.Abs(CU16toUInt32(RealTimeData(31), RealTimeData(30)) - 1) + 1))  '(UDC发电机电压B)
            JZDataBuf(2) = (NumericUpDown6.Value * 10) * JZSJData(8) / ((Math.Abs(CU16toUInt32(RealTimeData(33), RealTimeData(32)) - 1) + 1))  '(UDC发电机电压C)
            JZDataBuf(3) = (NumericUpDown9.Value * 10) * JZSJData(9) / ((Math.Abs(CU16toUInt32(RealTimeData(35), RealTimeData(34)) - 1) + 1))  '(UDC市电电压A)
            JZDataBuf(4) = (NumericUpDown5.Value * 10) * JZSJData(10) / ((Math.Abs(CU16toUInt32(RealTimeData(37), RealTimeData(36)) - 1) + 1)) '(UDC市电电压B)
            JZDataBuf(5) = (NumericUpDown4.Value * 10) * JZSJData(11) / ((Math.Abs(CU16toUInt32(RealTimeData(39), RealTimeData(38)) - 1) + 1)) '(UDC市电电压C)
            ' Accepts only 0.7 to 1.3 times 10000, the value Button33 writes as a default. If any
            ' one channel fails, none of the six is written.
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Or _
               JZDataBuf(1) < 7000 Or JZDataBuf(1) > 13000 Or _
               JZDataBuf(2) < 7000 Or JZDataBuf(2) > 13000 Or _
               JZDataBuf(3) < 7000 Or JZDataBuf(3) > 13000 Or _
               JZDataBuf(4) < 7000 Or JZDataBuf(4) > 13000 Or _
               JZDataBuf(5) < 7000 Or JZDataBuf(5) > 13000 Then
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If
            ' Set last, so a write is requested only after the whole buffer is filled and has
            ' passed the range check.
            ComCmd.WriteJZData = 6 + Addr_Config_Adjust
        Catch ex As Exception
            myEx = ex
            ' Any exception, such as a conversion overflow when storing into JZDataBuf, shows the
            ' same message as a range failure.
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))

        End Try


    End Sub
    ''' <summary>
    ''' Single-channel form of the Button34 calculation for index 12. Button38, Button37 and
    ''' Button35 repeat it for indices 13, 14 and 15.
    ''' </summary>
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Dim myEx As Exception
        If ComCmd.WriteJZData > 0 Then Exit Sub
        Try
            ReDim JZDataBuf(1 - 1)

            ' Unlike Button5, the reading here is one RealTimeData word, not a combined pair.
            JZDataBuf(0) = (NumericUpDown29.Value * 10) * JZSJData(12) / ((Math.Abs(RealTimeData(58) - 1) + 1))
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If
            ComCmd.WriteJZData = 12 + Addr_Config_Adjust
        Catch ex As Exception
            myEx = ex
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))

        End Try
    End Sub


    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        Dim myEx As Exception
        If ComCmd.WriteJZData > 0 Then Exit Sub
        Try
            ReDim JZDataBuf(1 - 1)

            JZDataBuf(0) = (NumericUpDown28.Value * 10) * JZSJData(13) / ((Math.Abs(RealTimeData(59) - 1) + 1))
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If
            ComCmd.WriteJZData = 13 + Addr_Config_Adjust
        Catch ex As Exception
            myEx = ex
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))

        End Try
    End Sub


    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Dim myEx As Exception
        If ComCmd.WriteJZData > 0 Then Exit Sub
        Try
            ReDim JZDataBuf(1 - 1)

            JZDataBuf(0) = (NumericUpDown27.Value * 10) * JZSJData(14) / ((Math.Abs(RealTimeData(60) - 1) + 1))
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If
            ComCmd.WriteJZData = 14 + Addr_Config_Adjust
        Catch ex As Exception
            myEx = ex
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))

        End Try
    End Sub


    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Dim myEx As Exception
        If ComCmd.WriteJZData > 0 Then Exit Sub
        Try
            ReDim JZDataBuf(1 - 1)

            JZDataBuf(0) = (NumericUpDown25.Value * 10) * JZSJData(15) / ((Math.Abs(RealTimeData(61) - 1) + 1))
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If
            ComCmd.WriteJZData = 15 + Addr_Config_Adjust
        Catch ex As Exception
            myEx = ex
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))

        End Try
    End Sub

    ''软件满度
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        ' Writes 10000 to the same four entries, 12 to 15, that Button34 calibrates. It does no
        ' calculation, range check or exception handling.
        If ComCmd.WriteJZData > 0 Then Exit Sub

        ReDim JZDataBuf(4 - 1)
        JZDataBuf(0) = 10000
        JZDataBuf(1) = 10000
        JZDataBuf(2) = 10000
        JZDataBuf(3) = 10000
        ComCmd.WriteJZData = 12 + Addr_Config_Adjust

    End Sub
    'USB输出频率校准,
    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        Dim myEx As Exception
        Try
            ' Two entries go to different address areas, so JZAddrBuf gives each entry its own
            ' address, and WriteJZData carries the first.
            ReDim JZDataBuf(2 - 1)
            ReDim JZAddrBuf(2 - 1)
            ' Both entries get the same flag, 1 or 0, from CheckBox1.
            If CheckBox1.Checked = True Then
                JZDataBuf(0) = 1
                JZDataBuf(1) = 1

            Else
                JZDataBuf(0) = 0
                JZDataBuf(1) = 0
            End If
            JZAddrBuf(0) = 51 + Addr_Config_Adjust  'USB通讯输出或者串口输出
            ' This is the same address Button57 writes alone.
            JZAddrBuf(1) = 36 + Addr_Config_Show    ' USB2700显示屏输出
            ComCmd.WriteJZData = 51 + Addr_Config_Adjust
        Catch ex As Exception
            myEx = ex
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
        End Try

    End Sub

    '2700 显示屏USB输出频率校准
    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        Dim myEx As Exception
        Try
            ' Set before the write is queued, and it stays set even if an exception follows.
            USBHost2700_DFlag = True
            ReDim JZDataBuf(1 - 1) ' USB2700显示屏输出
            If CheckBox2.Checked = True Then
                JZDataBuf(0) = 1

            Else
                JZDataBuf(0) = 0
            End If
            ' A one-entry write to 36 + Addr_Config_Show, without the JZAddrBuf used by Button56.
            ComCmd.WriteJZData = 36 + Addr_Config_Show
        Catch ex As Exception
            myEx = ex
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
        End Try

    End Sub

    '(对外CAN自发电标定)
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        ' Computes indices 12 to 15 together with the same formula and inputs as the four
        ' single-channel buttons, then writes them as one block from address 12.
        Dim myEx As Exception
        If ComCmd.WriteJZData > 0 Then Exit Sub
        Try
            ReDim JZDataBuf(4 - 1)


            JZDataBuf(0) = (NumericUpDown29.Value * 10) * JZSJData(12) / ((Math.Abs(RealTimeData(58) - 1) + 1))
            JZDataBuf(1) = (NumericUpDown28.Value * 10) * JZSJData(13) / ((Math.Abs(RealTimeData(59) - 1) + 1))
            JZDataBuf(2) = (NumericUpDown27.Value * 10) * JZSJData(14) / ((Math.Abs(RealTimeData(60) - 1) + 1))
            JZDataBuf(3) = (NumericUpDown25.Value * 10) * JZSJData(15) / ((Math.Abs(RealTimeData(61) - 1) + 1))
            ' All four channels must pass, or nothing is queued.
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Or _
               JZDataBuf(1) < 7000 Or JZDataBuf(1) > 13000 Or _
               JZDataBuf(2) < 7000 Or JZDataBuf(2) > 13000 Or _
               JZDataBuf(3) < 7000 Or JZDataBuf(3) > 13000 Then
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If
            ComCmd.WriteJZData = 12 + Addr_Config_Adjust
        Catch ex As Exception
            myEx = ex
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))

        End Try
    End Sub
    ''' <summary>
    ''' Single-channel calibration for index 16, reading RealTimeData(99) against NumericUpDown32.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Dim myEx As Exception
        If ComCmd.WriteJZData > 0 Then Exit Sub
        Try
            ReDim JZDataBuf(1 - 1)

            JZDataBuf(0) = (NumericUpDown32.Value * 10) * JZSJData(16) / ((Math.Abs(RealTimeData(99) - 1) + 1))
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If
            ComCmd.WriteJZData = 16 + Addr_Config_Adjust
        Catch ex As Exception
            myEx = ex
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))

        End Try
    End Sub


    ''' <summary>
    ''' RadioButton9 and RadioButton15 both select ±25 with three decimals. Value is reset to 0 on
    ''' every change, checked or unchecked, so the operator must re-enter it after switching.
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        NumericUpDown31.Maximum = 25
        NumericUpDown31.Minimum = -25
        NumericUpDown31.Value = 0
        NumericUpDown31.Increment = 0.001
        NumericUpDown31.DecimalPlaces = 3
    End Sub

    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        NumericUpDown31.Maximum = 25
        NumericUpDown31.Minimum = -25
        NumericUpDown31.Value = 0
        NumericUpDown31.Increment = 0.001
        NumericUpDown31.DecimalPlaces = 3
    End Sub

    ''' <summary>
    ''' RadioButton8 selects whole numbers from -1000 to 1000, matching the range Button42 checks in
    ''' its RadioButton8 branch.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        NumericUpDown31.Maximum = 1000
        NumericUpDown31.Minimum = -1000
        NumericUpDown31.Value = 0
        NumericUpDown31.Increment = 1
        NumericUpDown31.DecimalPlaces = 0
    End Sub
    'USB2700 军品要求给 USB输出频率数据
    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        ' Only one of the three branches runs. If no radio button is checked, nothing is queued
        ' and the buffer is left resized but unused.
        If ComCmd.WriteJZData > 0 Then Exit Sub
        Dim myEx As Exception
        Try
            ReDim JZDataBuf(1 - 1)

            If RadioButton9.Checked = True Then ''(对外CAN实发频率数据)
                ' Unlike the voltage handlers, this ratio is reading ÷ (entry × 1000) × old
                ' coefficient. For example, reading 5000 and entry 5.000 give 5000 / 5000 × 10000
                ' = 10000, which is unchanged. The reading is taken through Cuint16 here.
                JZDataBuf(0) = Cuint16(RealTimeData(197)) / (NumericUpDown31.Value * 1000) * JZSJData(39)  '液晶FPIasFre
                If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                    MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If
                ComCmd.WriteJZData = 39 + Addr_Config_Adjust
            ElseIf RadioButton15.Checked = True Then ''USB2700。
                ' Same formula with JZSJData(47), but the reading goes through Cint16 instead of
                ' Cuint16.
                JZDataBuf(0) = Cint16(RealTimeData(197)) / (NumericUpDown31.Value * 1000) * JZSJData(47)  '2700显示屏液晶的功率
                If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                    MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If
                ComCmd.WriteJZData = 47 + Addr_Config_Adjust
            ElseIf RadioButton8.Checked = True Then ''USB2700。
                ' No coefficient is derived here: the entered value is written directly after its
                ' own ±1000 check.
                JZDataBuf(0) = (NumericUpDown31.Value)
                If JZDataBuf(0) < -1000 Or JZDataBuf(0) > 1000 Then
                    MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If
                ' The checked value is converted with Cuint16 before being queued at address 43.
                JZDataBuf(0) = Cuint16(JZDataBuf(0)) '2700显示屏液晶上的转速
                ComCmd.WriteJZData = 43 + Addr_Config_Adjust
            End If
        Catch ex As Exception
            myEx = ex
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))

        End Try

    End Sub

    ''' <summary>
    ''' The same pair of settings as RadioButton9 and RadioButton15, applied to NumericUpDown33.
    ''' </summary>
    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        NumericUpDown33.Maximum = 25
        NumericUpDown33.Minimum = -25
        NumericUpDown33.Value = 0
        NumericUpDown33.Increment = 0.001
        NumericUpDown33.DecimalPlaces = 3
    End Sub

    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.CheckedChanged
        NumericUpDown33.Maximum = 25
        NumericUpDown33.Minimum = -25
        NumericUpDown33.Value = 0
        NumericUpDown33.Increment = 0.001
        NumericUpDown33.DecimalPlaces = 3
    End Sub

    ''' <summary>
    ''' The same integer range as RadioButton8, applied to NumericUpDown33.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        NumericUpDown33.Maximum = 1000
        NumericUpDown33.Minimum = -1000
        NumericUpDown33.Value = 0
        NumericUpDown33.Increment = 1
        NumericUpDown33.DecimalPlaces = 0
    End Sub
End Class
