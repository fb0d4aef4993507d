' Computes calibration words for several analog channels from a live reading in RealTimeData and a
' reference value typed into a NumericUpDown. Each word is queued for the device through the
' shared JZDataBuf and ComCmd.WriteJZData. Buttons 43, 45 and 46 serve readings 198, 199 and 200
' with two gain modes, which rescale a stored JZSJData coefficient, and an offset mode that sends
' the entered number. Readings 201 and 202 have mode selectors that also send a mode code, plus a
' button deriving a zero offset or a gain. Every write first checks that no earlier write is
' pending.
Imports NorleNix.Common
Imports NorleNix.SharedFun

Partial Public Class Frm_Calibrate_VoltCurrent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is required for the Handles clauses below on RadioButton3, RadioButton4 and
    ''' RadioButton5 to bind to these fields.
    ''' </summary>
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Starts True, and while it stays True every mode-selector handler returns at once, so no mode
    ''' code is sent and no entry box is reset.
    ''' </summary>
    Dim isLoad As Boolean = True
    ''' <summary>
    ''' Both gain modes scale the stored coefficient by reading over reference, with the reference
    ''' in the box multiplied by 1000. Example: reading 5500, entry 5 and coefficient 10000 give
    ''' 5500 / 5000 * 10000 = 11000, which is inside the accepted window and is sent to offset 40.
    ''' </summary>
    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        Try
            ' A nonzero WriteJZData means an address is still queued, so the click is dropped
            ' rather than overwriting JZDataBuf mid-send.
            If ComCmd.WriteJZData > 0 Then Exit Sub
            ' The buffer is resized to one element on each click, so only element 0 carries the
            ' new word.
            ReDim JZDataBuf(0)
            If RadioButton10.Checked = True Then
                JZDataBuf(0) = Cint16(RealTimeData(198)) / (NumericUpDown33.Value * 1000) * JZSJData(40)
                ' A gain outside 7000..13000 means the reading and reference disagree by roughly
                ' 30% or more. Nothing is queued in that case.
                If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示)) : Exit Sub
                ' Cuint16 runs only after the range test, so the test sees the signed result.
                JZDataBuf(0) = Cuint16(JZDataBuf(0))
                ' The target address is assigned last, once JZDataBuf holds the final word, and it
                ' doubles as the busy flag tested above.
                ComCmd.WriteJZData = 40 + Addr_Config_Adjust
            ElseIf RadioButton16.Checked = True Then
                JZDataBuf(0) = Cint16(RealTimeData(198)) / (NumericUpDown33.Value * 1000) * JZSJData(48)
                If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示)) : Exit Sub
                JZDataBuf(0) = Cuint16(JZDataBuf(0))
                ComCmd.WriteJZData = 48 + Addr_Config_Adjust
            ElseIf RadioButton7.Checked = True Then
                ' Offset mode takes no reading into account and sends the entered integer, bounded
                ' to ±1000 like the box set up by RadioButton11-style handlers.
                JZDataBuf(0) = NumericUpDown33.Value

                If JZDataBuf(0) < -1000 Or JZDataBuf(0) > 1000 Then MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示)) : Exit Sub
                JZDataBuf(0) = Cuint16(JZDataBuf(0))
                ComCmd.WriteJZData = 44 + Addr_Config_Adjust
            End If
        Catch ex As Exception
            ' Any failure in the conversions or arithmetic ends here with the same rejection
            ' message, and no address is queued.
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
        End Try

    End Sub

    ''' <summary>
    ''' This handler runs on both checking and unchecking. It gives the box the ±25 range with 3
    ''' decimals used by the gain modes and resets the value to 0.
    ''' </summary>
    Private Sub RadioButton12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        NumericUpDown34.Maximum = 25
        NumericUpDown34.Minimum = -25
        NumericUpDown34.Value = 0
        NumericUpDown34.Increment = 0.001
        NumericUpDown34.DecimalPlaces = 3
    End Sub

  
    Private Sub RadioButton17_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton17.CheckedChanged
        NumericUpDown34.Maximum = 25
        NumericUpDown34.Minimum = -25
        NumericUpDown34.Value = 0
        NumericUpDown34.Increment = 0.001
        NumericUpDown34.DecimalPlaces = 3
    End Sub

   
    ''' <summary>
    ''' Offset mode uses whole numbers within ±1000, matching the bound that Button45 enforces
    ''' before sending.
    ''' </summary>
    Private Sub RadioButton11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        NumericUpDown34.Maximum = 1000
        NumericUpDown34.Minimum = -1000
        NumericUpDown34.Value = 0
        NumericUpDown34.Increment = 1
        NumericUpDown34.DecimalPlaces = 0
    End Sub

    ''' <summary>
    ''' Works like Button43, but for reading 199, with coefficients 41 and 49 for the gain modes and
    ''' offset 45.
    ''' </summary>
    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        Try
            If ComCmd.WriteJZData > 0 Then Exit Sub
            ReDim JZDataBuf(0)
            If RadioButton12.Checked = True Then
                JZDataBuf(0) = Cint16(RealTimeData(199)) / (NumericUpDown34.Value * 1000) * JZSJData(41)
                If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示)) : Exit Sub
                JZDataBuf(0) = Cuint16(JZDataBuf(0))
                ComCmd.WriteJZData = 41 + Addr_Config_Adjust
            ElseIf RadioButton17.Checked = True Then
                JZDataBuf(0) = Cint16(RealTimeData(199)) / (NumericUpDown34.Value * 1000) * JZSJData(49)
                If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示)) : Exit Sub
                JZDataBuf(0) = Cuint16(JZDataBuf(0))
                ComCmd.WriteJZData = 49 + Addr_Config_Adjust
            ElseIf RadioButton11.Checked = True Then
                JZDataBuf(0) = NumericUpDown34.Value

                If JZDataBuf(0) < -1000 Or JZDataBuf(0) > 1000 Then MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示)) : Exit Sub
                JZDataBuf(0) = Cuint16(JZDataBuf(0))
                ComCmd.WriteJZData = 45 + Addr_Config_Adjust
            End If
        Catch ex As Exception
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Prepares NumericUpDown35 for a gain entry, and resets it to 0 whenever the selection
    ''' changes.
    ''' </summary>
    Private Sub RadioButton14_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        NumericUpDown35.Maximum = 25
        NumericUpDown35.Minimum = -25
        NumericUpDown35.Value = 0
        NumericUpDown35.Increment = 0.001
        NumericUpDown35.DecimalPlaces = 3
    End Sub

    Private Sub RadioButton18_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton18.CheckedChanged
        NumericUpDown35.Maximum = 25
        NumericUpDown35.Minimum = -25
        NumericUpDown35.Value = 0
        NumericUpDown35.Increment = 0.001
        NumericUpDown35.DecimalPlaces = 3
    End Sub

   
    ''' <summary>
    ''' Switches NumericUpDown35 to integer offset entry within ±1000.
    ''' </summary>
    Private Sub RadioButton13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        NumericUpDown35.Maximum = 1000
        NumericUpDown35.Minimum = -1000
        NumericUpDown35.Value = 0
        NumericUpDown35.Increment = 1
        NumericUpDown35.DecimalPlaces = 0
    End Sub

    ''' <summary>
    ''' Works like Button43, but for reading 200, with coefficients 42 and 50 for the gain modes and
    ''' offset 46.
    ''' </summary>
    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        Try
            If ComCmd.WriteJZData > 0 Then Exit Sub
            ReDim JZDataBuf(0)
            If RadioButton14.Checked = True Then
                JZDataBuf(0) = Cint16(RealTimeData(200)) / (NumericUpDown35.Value * 1000) * JZSJData(42)
                If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示)) : Exit Sub
                JZDataBuf(0) = Cuint16(JZDataBuf(0))
                ComCmd.WriteJZData = 42 + Addr_Config_Adjust
            ElseIf RadioButton18.Checked = True Then
                JZDataBuf(0) = Cint16(RealTimeData(200)) / (NumericUpDown35.Value * 1000) * JZSJData(50)
                If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示)) : Exit Sub
                JZDataBuf(0) = Cuint16(JZDataBuf(0))
                ComCmd.WriteJZData = 50 + Addr_Config_Adjust

            ElseIf RadioButton13.Checked = True Then
                JZDataBuf(0) = NumericUpDown35.Value

                If JZDataBuf(0) < -1000 Or JZDataBuf(0) > 1000 Then MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示)) : Exit Sub
                JZDataBuf(0) = Cuint16(JZDataBuf(0))
                ComCmd.WriteJZData = 46 + Addr_Config_Adjust
            End If
        Catch ex As Exception
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
        End Try

    End Sub

    ''' <summary>
    ''' Selecting this mode presets the reference box to 300 with one decimal. It then sends mode
    ''' code 0 to 1 + Addr_Config_SimulationInput.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If isLoad Then Exit Sub
        If RadioButton3.Checked = True Then
            NumericUpDown26.Value = 300
            NumericUpDown26.DecimalPlaces = 1
            NumericUpDown26.Increment = 0.1
            ' The entry box is updated even when a pending write causes the mode code to be
            ' skipped.
            If ComCmd.WriteJZData > 0 Then Exit Sub
            ReDim JZDataBuf(0)
            JZDataBuf(0) = 0
            ComCmd.WriteJZData = 1 + Addr_Config_SimulationInput
        End If
    End Sub

    ''' <summary>
    ''' Mode code 1, with a default reference of 20 entered to three decimals.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If isLoad Then Exit Sub
        If RadioButton4.Checked = True Then
            NumericUpDown26.Value = 20
            NumericUpDown26.DecimalPlaces = 3
            NumericUpDown26.Increment = 0.001
            If ComCmd.WriteJZData > 0 Then Exit Sub
            ReDim JZDataBuf(0)
            JZDataBuf(0) = 1
            ComCmd.WriteJZData = 1 + Addr_Config_SimulationInput
        End If
    End Sub

    ''' <summary>
    ''' Mode code 2, with a default reference of 10 entered to three decimals.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If isLoad Then Exit Sub
        If RadioButton5.Checked = True Then
            NumericUpDown26.Value = 10
            NumericUpDown26.DecimalPlaces = 3
            NumericUpDown26.Increment = 0.001
            If ComCmd.WriteJZData > 0 Then Exit Sub
            ReDim JZDataBuf(0)
            JZDataBuf(0) = 2
            ComCmd.WriteJZData = 1 + Addr_Config_SimulationInput
        End If
    End Sub

    ''' <summary>
    ''' Derives the word for reading 201 according to the selected mode. The two gain branches queue
    ''' JZDataBuf without a Cuint16 step.
    ''' </summary>
    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(0)
        If RadioButton3.Checked = True Then
            ' Stored offset c is applied around a base of 3000. Example: entry 300.0, c = 0 and
            ' reading 2970 give 3000 * 3000 / 2970 - 3000 ≈ 30.3. Results are limited to ±300.
            JZDataBuf(0) = NumericUpDown26.Value * 10 * (3000 + Cint16(JZSJData(29))) / RealTimeData(201) - 3000
            If JZDataBuf(0) < -300 Or JZDataBuf(0) > 300 Then MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示)) : Exit Sub
            JZDataBuf(0) = Cuint16(JZDataBuf(0))
            ComCmd.WriteJZData = 29 + Addr_Config_Adjust
        ElseIf RadioButton4.Checked = True Then
            ' Example: entry 20, coefficient 10000 and reading 20000 give 20 * 1000 * 10000 /
            ' 20000 = 10000. This is sent to offset 33.
            JZDataBuf(0) = NumericUpDown26.Value * 1000 * JZSJData(33) / RealTimeData(201)
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示)) : Exit Sub
            ComCmd.WriteJZData = 33 + Addr_Config_Adjust
        ElseIf RadioButton5.Checked = True Then
            ' Same gain calculation as the branch above, using coefficient 31 for mode code 2.
            JZDataBuf(0) = NumericUpDown26.Value * 1000 * JZSJData(31) / RealTimeData(201)
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示)) : Exit Sub
            ComCmd.WriteJZData = 31 + Addr_Config_Adjust
        End If
    End Sub

    ''' <summary>
    ''' Mirrors RadioButton3 for the second channel, sending mode code 0 to 44 +
    ''' Addr_Config_SimulationInput.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If isLoad Then Exit Sub
        If RadioButton1.Checked = True Then
            NumericUpDown30.Value = 300
            NumericUpDown30.DecimalPlaces = 1
            NumericUpDown30.Increment = 0.1
            If ComCmd.WriteJZData > 0 Then Exit Sub
            ReDim JZDataBuf(0)
            JZDataBuf(0) = 0
            ComCmd.WriteJZData = 44 + Addr_Config_SimulationInput
        End If
    End Sub

    ''' <summary>
    ''' Mode code 1 for the second channel, with a default reference of 20.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If isLoad Then Exit Sub
        If RadioButton6.Checked = True Then
            NumericUpDown30.Value = 20
            NumericUpDown30.DecimalPlaces = 3
            NumericUpDown30.Increment = 0.001
            If ComCmd.WriteJZData > 0 Then Exit Sub
            ReDim JZDataBuf(0)
            JZDataBuf(0) = 1
            ComCmd.WriteJZData = 44 + Addr_Config_SimulationInput

        End If
    End Sub

    ''' <summary>
    ''' Mode code 2 for the second channel, with a default reference of 10.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If isLoad Then Exit Sub
        If RadioButton2.Checked = True Then
            NumericUpDown30.Value = 10
            NumericUpDown30.DecimalPlaces = 3
            NumericUpDown30.Increment = 0.001
            If ComCmd.WriteJZData > 0 Then Exit Sub
            ReDim JZDataBuf(0)
            JZDataBuf(0) = 2
            ComCmd.WriteJZData = 44 + Addr_Config_SimulationInput

        End If
    End Sub

    ''' <summary>
    ''' Second-channel counterpart of Button51, using reading 202 and coefficients 30, 34 and 32.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        If ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(0)
        ' Every branch below divides by this reading, so a zero reading is rejected before any
        ' calculation runs.
        If RealTimeData(202) = 0 Then MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示)) : Exit Sub
        If RadioButton1.Checked = True Then
            ' Same 3000-based offset as Button51. Example: entry 300.0, c = 0 and reading 3000
            ' give exactly 0.
            JZDataBuf(0) = NumericUpDown30.Value * 10 * (3000 + Cint16(JZSJData(30))) / RealTimeData(202) - 3000
            If JZDataBuf(0) < -300 Or JZDataBuf(0) > 300 Then MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示)) : Exit Sub
            JZDataBuf(0) = Cuint16(JZDataBuf(0))

            ComCmd.WriteJZData = 30 + Addr_Config_Adjust
        ElseIf RadioButton6.Checked = True Then
            ' Gain is the reference times 1000, times coefficient 34, divided by the reading. It
            ' must land in 7000..13000.
            JZDataBuf(0) = NumericUpDown30.Value * 1000 * JZSJData(34) / RealTimeData(202)
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示)) : Exit Sub
            ComCmd.WriteJZData = 34 + Addr_Config_Adjust
        ElseIf RadioButton2.Checked = True Then
            JZDataBuf(0) = NumericUpDown30.Value * 1000 * JZSJData(32) / RealTimeData(202)
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示)) : Exit Sub
            ComCmd.WriteJZData = 32 + Addr_Config_Adjust

        End If
    End Sub

End Class
