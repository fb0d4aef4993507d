Imports NorleNix.SharedFun
Imports NorleNix.Common
Partial Public Class Frm_Calibrate_VoltCurrent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls do not map to factor entries in name order. NumericUpDown16, 17, 18, 1, 2 and 3
    ''' feed entries 0 to 5. NumericUpDown8, 7, 6, 9, 5 and 4 feed entries 6 to 11.
    ''' </summary>
    Friend WithEvents NumericUpDown4 As UserControl.MyNumericUpDown
    ''' <summary>
    ''' Feeds entry 10 through Button7_Click, which divides by the reading held in RealTimeData
    ''' words 37 and 36.
    ''' </summary>
    Friend WithEvents NumericUpDown5 As UserControl.MyNumericUpDown
    ''' <summary>
    ''' Feeds entry 8 through Button8_Click, which divides by the reading held in RealTimeData words
    ''' 33 and 32.
    ''' </summary>
    Friend WithEvents NumericUpDown6 As UserControl.MyNumericUpDown
    ''' <summary>
    ''' Feeds entry 7 through Button9_Click, which divides by the reading held in RealTimeData words
    ''' 31 and 30.
    ''' </summary>
    Friend WithEvents NumericUpDown7 As UserControl.MyNumericUpDown
    ''' <summary>
    ''' Feeds entry 6 through Button10_Click, which divides by the reading held in RealTimeData
    ''' words 29 and 28.
    ''' </summary>
    Friend WithEvents NumericUpDown8 As UserControl.MyNumericUpDown
    ''' <summary>
    ''' Feeds entry 9 through Button11_Click, which divides by the reading held in RealTimeData
    ''' words 35 and 34.
    ''' </summary>
    Friend WithEvents NumericUpDown9 As UserControl.MyNumericUpDown
    ''' <summary>
    ''' Feeds entry 5 through Button3_Click and Button20_Click. Both handlers use RealTimeData words
    ''' 11 and 10.
    ''' </summary>
    Friend WithEvents NumericUpDown3 As UserControl.MyNumericUpDown
    ''' <summary>
    ''' Feeds entry 4 through Button2_Click and Button20_Click. Both handlers use RealTimeData words
    ''' 9 and 8.
    ''' </summary>
    Friend WithEvents NumericUpDown2 As UserControl.MyNumericUpDown
    ''' <summary>
    ''' Feeds entry 2 through Button25_Click and Button20_Click. Both handlers use RealTimeData
    ''' words 5 and 4.
    ''' </summary>
    Friend WithEvents NumericUpDown18 As UserControl.MyNumericUpDown
    ''' <summary>
    ''' Feeds entry 1 only through Button20_Click, so it is written only as part of the six-entry
    ''' set.
    ''' </summary>
    Friend WithEvents NumericUpDown17 As UserControl.MyNumericUpDown
    ''' <summary>
    ''' Feeds entry 0 only through Button20_Click, so it is written only as part of the six-entry
    ''' set.
    ''' </summary>
    Friend WithEvents NumericUpDown16 As UserControl.MyNumericUpDown
    ''' <summary>
    ''' Feeds entry 3 through Button1_Click and Button20_Click. Both handlers use RealTimeData words
    ''' 7 and 6.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As UserControl.MyNumericUpDown

    ''' <summary>
    ''' Recalibrates entry 2 alone, using NumericUpDown18 and the live reading. Button20_Click
    ''' computes the same value for entry 2 as part of its six-entry write.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' A nonzero WriteJZData means a write is still queued. The click is ignored so JZDataBuf
        ' is not replaced while that write is pending.
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ' The busy check above sits outside the Try. Only the calculation, the band check and the
        ' queueing are covered by the catch.
        Try
            ' Only this one entry is refilled. WriteJZData is set after the band check passes, so
            ' the buffer is complete before the write is queued. The number 2 + Addr_Config_Adjust
            ' targets entry 2 of the factor block.
            ReDim JZDataBuf(0)
            ' The factor is scaled so that 10000 stands for 100%. The reading is a 32-bit value
            ' built from two words of RealTimeData. Abs(x - 1) + 1 leaves any reading of 1 or more
            ' unchanged and turns 0 into 2, so the divisor is never zero. Example: 230 entered,
            ' JZSJData(2) = 10000 and a reading of 2300 give 230 * 10 * 10000 / 2300 = 10000.
            JZDataBuf(0) = Me.NumericUpDown18.Value * 10 * JZSJData(2) / (Math.Abs(CU16toUInt32(RealTimeData(5), RealTimeData(4)) \ 1 - 1) + 1)
            ' 7000 to 13000 is the 70% to 130% band. A factor outside it is refused and
            ' WriteJZData is left as it was, so nothing is queued.
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                Exit Sub
            End If
            '-------------------------------------------------------
            ComCmd.WriteJZData = 2 + Addr_Config_Adjust
        Catch ex As Exception
            ' Any exception in the calculation gets the same message as an out-of-range factor,
            ' and no write is queued.
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Recalibrates entry 3 alone, using NumericUpDown1, the reading in RealTimeData words 7 and 6,
    ''' and the scale JZSJData(3).
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        Try
            ' ReDim without Preserve drops whatever an earlier handler left in JZDataBuf. Only
            ' this handler's single value is in the buffer when the write is queued.
            ReDim JZDataBuf(0)
            ' Example: 220 entered, JZSJData(3) = 10000 and a reading of 2000 give 220 * 10 *
            ' 10000 / 2000 = 11000. That is inside the band, so the write is queued. A reading of
            ' 1500 instead gives about 14667, and the write is refused.
            JZDataBuf(0) = Me.NumericUpDown1.Value * 10 * JZSJData(3) / (Math.Abs(CU16toUInt32(RealTimeData(7), RealTimeData(6)) \ 1 - 1) + 1)
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                Exit Sub
            End If
            '-------------------------------------------------------
            ComCmd.WriteJZData = 3 + Addr_Config_Adjust
        Catch ex As Exception
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Recalibrates entry 4 alone, using NumericUpDown2, the reading in RealTimeData words 9 and 8,
    ''' and the scale JZSJData(4).
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        Try
            ReDim JZDataBuf(0)
            ' A zero reading does not throw, because the divisor becomes 2. The result is then far
            ' outside the band. Example: 230 entered with JZSJData(4) = 10000 gives 230 * 10 *
            ' 10000 / 2 = 11500000, so the band check refuses it.
            JZDataBuf(0) = Me.NumericUpDown2.Value * 10 * JZSJData(4) / (Math.Abs(CU16toUInt32(RealTimeData(9), RealTimeData(8)) \ 1 - 1) + 1)
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                Exit Sub
            End If
            '-------------------------------------------------------
            ComCmd.WriteJZData = 4 + Addr_Config_Adjust
        Catch ex As Exception
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Recalibrates entry 5 alone, using NumericUpDown3, the reading in RealTimeData words 11 and
    ''' 10, and the scale JZSJData(5).
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        Try
            ReDim JZDataBuf(0)
            ' For entries 0 to 5, entry k reads the word pair RealTimeData(2k + 1),
            ' RealTimeData(2k). Here k = 5 gives words 11 and 10.
            JZDataBuf(0) = Me.NumericUpDown3.Value * 10 * JZSJData(5) / (Math.Abs(CU16toUInt32(RealTimeData(11), RealTimeData(10)) \ 1 - 1) + 1)
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                Exit Sub
            End If
            '-------------------------------------------------------
            ComCmd.WriteJZData = 5 + Addr_Config_Adjust
        Catch ex As Exception
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the calibrate handlers, this one has no Try and no band check. The buffer is filled
    ''' only with constants, not with a reading or a control value.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ' Resets entries 0 to 5 to 10000, the 100% default, in one write starting at entry 0. No
        ' reading is used, so no band check is needed.
        ReDim JZDataBuf(5)
        ' 10000 is the 100% value, so each reset factor also sits inside the 7000 to 13000 band
        ' that the calibrate handlers accept.
        JZDataBuf(0) = 10000
        JZDataBuf(1) = 10000
        JZDataBuf(2) = 10000
        JZDataBuf(3) = 10000
        JZDataBuf(4) = 10000
        JZDataBuf(5) = 10000
        ' Start entry 0 plus a six-element buffer covers entries 0 to 5. The same
        ' Addr_Config_Adjust offset is added as in the single-entry handlers.
        ComCmd.WriteJZData = 0 + Addr_Config_Adjust
    End Sub


    ''' <summary>
    ''' Calibrates entries 0 to 5 in one go from NumericUpDown16, 17, 18, 1, 2 and 3. Entries 0 and
    ''' 1 can only be set here.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        Try
            ' All six factors for entries 0 to 5 are worked out first and queued as one write
            ' starting at entry 0. The single-entry handlers use the same formula and readings for
            ' each entry.
            ReDim JZDataBuf(5)
            ' Entry 0 reads RealTimeData words 1 and 0 and scales by JZSJData(0). The next lines
            ' step the word pair up by two for each entry.
            JZDataBuf(0) = Me.NumericUpDown16.Value * 10 * JZSJData(0) / (Math.Abs(CU16toUInt32(RealTimeData(1), RealTimeData(0)) \ 1 - 1) + 1)
            JZDataBuf(1) = Me.NumericUpDown17.Value * 10 * JZSJData(1) / (Math.Abs(CU16toUInt32(RealTimeData(3), RealTimeData(2)) \ 1 - 1) + 1)
            JZDataBuf(2) = Me.NumericUpDown18.Value * 10 * JZSJData(2) / (Math.Abs(CU16toUInt32(RealTimeData(5), RealTimeData(4)) \ 1 - 1) + 1)
            JZDataBuf(3) = Me.NumericUpDown1.Value * 10 * JZSJData(3) / (Math.Abs(CU16toUInt32(RealTimeData(7), RealTimeData(6)) \ 1 - 1) + 1)
            JZDataBuf(4) = Me.NumericUpDown2.Value * 10 * JZSJData(4) / (Math.Abs(CU16toUInt32(RealTimeData(9), RealTimeData(8)) \ 1 - 1) + 1)
            JZDataBuf(5) = Me.NumericUpDown3.Value * 10 * JZSJData(5) / (Math.Abs(CU16toUInt32(RealTimeData(11), RealTimeData(10)) \ 1 - 1) + 1)
            ' One factor out of band refuses the whole set, even when the other five are within
            ' it.
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Or JZDataBuf(1) < 7000 Or JZDataBuf(1) > 13000 Or JZDataBuf(2) < 7000 Or JZDataBuf(2) > 13000 Or JZDataBuf(3) < 7000 Or JZDataBuf(3) > 13000 Or JZDataBuf(4) < 7000 Or JZDataBuf(4) > 13000 Or JZDataBuf(5) < 7000 Or JZDataBuf(5) > 13000 Then
                ' Nothing is queued for any of the six entries. The five in-band values stay in
                ' JZDataBuf until the next click's ReDim replaces them.
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                Exit Sub
            End If
            '-------------------------------------------------------
            ComCmd.WriteJZData = 0 + Addr_Config_Adjust
        Catch ex As Exception
            ' If any of the six calculations throws, the entries filled before it are left in the
            ' buffer, but WriteJZData is not set, so none are written.
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Recalibrates entry 6 alone from NumericUpDown8. It is the first of the second group, whose
    ''' readings start at RealTimeData word 28.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        Try
            ReDim JZDataBuf(0)
            ' Entries 6 to 11 read RealTimeData 28 to 39 rather than 0 to 11. The word pairs are
            ' still passed as (odd index, even index).
            JZDataBuf(0) = Me.NumericUpDown8.Value * 10 * JZSJData(6) / (Math.Abs(CU16toUInt32(RealTimeData(29), RealTimeData(28)) \ 1 - 1) + 1)
            ' The band check is the same 7000 to 13000 rule used for entries 0 to 5.
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                Exit Sub
            End If
            '-------------------------------------------------------
            ComCmd.WriteJZData = 6 + Addr_Config_Adjust
        Catch ex As Exception
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Recalibrates entry 7 alone from NumericUpDown7, scaled by JZSJData(7).
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        Try
            ReDim JZDataBuf(0)
            ' For entries 6 to 11, entry k reads the word pair RealTimeData(2k + 17),
            ' RealTimeData(2k + 16). Here k = 7 gives words 31 and 30.
            JZDataBuf(0) = Me.NumericUpDown7.Value * 10 * JZSJData(7) / (Math.Abs(CU16toUInt32(RealTimeData(31), RealTimeData(30)) \ 1 - 1) + 1)
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                Exit Sub
            End If
            '-------------------------------------------------------
            ComCmd.WriteJZData = 7 + Addr_Config_Adjust
        Catch ex As Exception
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Recalibrates entry 8 alone from NumericUpDown6, using RealTimeData words 33 and 32 and
    ''' JZSJData(8).
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        Try
            ReDim JZDataBuf(0)
            JZDataBuf(0) = Me.NumericUpDown6.Value * 10 * JZSJData(8) / (Math.Abs(CU16toUInt32(RealTimeData(33), RealTimeData(32)) \ 1 - 1) + 1)
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                Exit Sub
            End If
            '-------------------------------------------------------
            ComCmd.WriteJZData = 8 + Addr_Config_Adjust
        Catch ex As Exception
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Recalibrates entry 9 alone from NumericUpDown9, using RealTimeData words 35 and 34 and
    ''' JZSJData(9).
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        Try
            ReDim JZDataBuf(0)
            JZDataBuf(0) = Me.NumericUpDown9.Value * 10 * JZSJData(9) / (Math.Abs(CU16toUInt32(RealTimeData(35), RealTimeData(34)) \ 1 - 1) + 1)
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                Exit Sub
            End If
            '-------------------------------------------------------
            ComCmd.WriteJZData = 9 + Addr_Config_Adjust
        Catch ex As Exception
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Recalibrates entry 10 alone from NumericUpDown5, using RealTimeData words 37 and 36 and
    ''' JZSJData(10).
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        Try
            ReDim JZDataBuf(0)
            JZDataBuf(0) = Me.NumericUpDown5.Value * 10 * JZSJData(10) / (Math.Abs(CU16toUInt32(RealTimeData(37), RealTimeData(36)) \ 1 - 1) + 1)
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                Exit Sub
            End If
            '-------------------------------------------------------
            ComCmd.WriteJZData = 10 + Addr_Config_Adjust
        Catch ex As Exception
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Recalibrates entry 11, the last factor entry, alone from NumericUpDown4, using RealTimeData
    ''' words 39 and 38.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        Try
            ReDim JZDataBuf(0)
            ' Example: 400 entered, JZSJData(11) = 10000 and a reading of 4400 give 400 * 10 *
            ' 10000 / 4400 ≈ 9091. That is within the band, so entry 11 is queued.
            JZDataBuf(0) = Me.NumericUpDown4.Value * 10 * JZSJData(11) / (Math.Abs(CU16toUInt32(RealTimeData(39), RealTimeData(38)) \ 1 - 1) + 1)
            If JZDataBuf(0) < 7000 Or JZDataBuf(0) > 13000 Then
                MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
                Exit Sub
            End If
            '-------------------------------------------------------
            ComCmd.WriteJZData = 11 + Addr_Config_Adjust
        Catch ex As Exception
            MsgBox(Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet_HPM6_PPU.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Resets entries 6 to 11 to 10000 and leaves entries 0 to 5 as they are.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ' Same reset for entries 6 to 11, written as one block starting at entry 6.
        ReDim JZDataBuf(5)
        ' Buffer index 0 lands on entry 6 here, because the write is queued with start entry 6.
        JZDataBuf(0) = 10000
        JZDataBuf(1) = 10000
        JZDataBuf(2) = 10000
        JZDataBuf(3) = 10000
        JZDataBuf(4) = 10000
        JZDataBuf(5) = 10000
        ' Start entry 6 with six buffer values covers entries 6 to 11. Starting at 0 here would
        ' overwrite entries 0 to 5 instead.
        ComCmd.WriteJZData = 6 + Addr_Config_Adjust
    End Sub

End Class
