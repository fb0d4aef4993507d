Imports TeeChart
Imports System.Math
Imports NorleNix.Common
Imports NorleNix.SharedFun
Public Class Frm_Along1
    ''' <summary>
    ''' Assigned nowhere in this class.
    ''' </summary>
    Dim FileName As String
    Dim FrmLoad As Boolean = False
    ''' <summary>
    ''' Copied from min and max each time SetTChart_MaxMin runs; they are then widened into the
    ''' left-axis range.
    ''' </summary>
    Dim MinY, MaxY As Integer
    ''' <summary>
    ''' One row per chart series (rows 0 to 5, matching AxTChart1.Series(0..5) and cbo_1..cbo_6) and
    ''' one column per timer sample, 65536 columns in all, since VB array bounds are inclusive.
    ''' </summary>
    Dim DisplayData(5, 65535) As Double
    ''' <summary>
    ''' Column written by this tick's fillData calls and the last column LoadCurve draws. It stops
    ''' rising at 65535, so once it gets there every later tick overwrites that final column.
    ''' </summary>
    Dim count As Integer = 0
    ''' <summary>
    ''' With min and max both left at 0, SetTChart_MaxMin turns them into a left axis of -20*0.9 =
    ''' -18 up to 400*1.1 = 440.
    ''' </summary>
    Dim min As Integer = 0
    Dim max As Integer = 0
    ''' <summary>
    ''' Set only by Button1, so that a combo change can tell a user stop apart from a timer that was
    ''' never started.
    ''' </summary>
    Private pause As Boolean = False
    ''' <summary>
    ''' Any exception raised during setup is swallowed, so the form still opens with whatever part
    ''' of the setup finished.
    ''' </summary>
    Private Sub Frm_Along_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Cleared again in FormClosing, so the flag is true only while this form is open.
            ComCmd.ReadMonitorAlong = True
            AddComboItem(cbo_1, Str_Instrument_HGM9420N_C, Str_Instrument_HGM9420N_TW, Str_Instrument_HGM9420N_E)
            AddComboItem(cbo_2, Str_Instrument_HGM9420N_C, Str_Instrument_HGM9420N_TW, Str_Instrument_HGM9420N_E)
            AddComboItem(cbo_3, Str_Instrument_HGM9420N_C, Str_Instrument_HGM9420N_TW, Str_Instrument_HGM9420N_E)
            AddComboItem(cbo_4, Str_Instrument_HGM9420N_C, Str_Instrument_HGM9420N_TW, Str_Instrument_HGM9420N_E)
            AddComboItem(cbo_5, Str_Instrument_HGM9420N_C, Str_Instrument_HGM9420N_TW, Str_Instrument_HGM9420N_E)
            AddComboItem(cbo_6, Str_Instrument_HGM9420N_C, Str_Instrument_HGM9420N_TW, Str_Instrument_HGM9420N_E)
            AxTChart1.Series(0).Active = True
            AxTChart1.Series(0).Title = "--"
            AxTChart1.Series(1).Active = True
            AxTChart1.Series(1).Title = "--"
            AxTChart1.Series(2).Active = True
            AxTChart1.Series(2).Title = "--"
            AxTChart1.Series(3).Active = True
            AxTChart1.Series(3).Title = "--"
            AxTChart1.Series(4).Active = True
            AxTChart1.Series(4).Title = "--"
            AxTChart1.Series(5).Active = True
            AxTChart1.Series(5).Title = "--"

            ' Each assignment raises that combo's SelectedIndexChanged handler, which enables
            ' Timer1 (pause is still False). For cbo_1 to cbo_5 the handler also stores the index
            ' in Tag through JC_ITEM. The six defaults differ, so no duplicate warning appears.
            cbo_1.SelectedIndex = 7
            cbo_2.SelectedIndex = 8
            cbo_3.SelectedIndex = 9
            cbo_4.SelectedIndex = 13
            cbo_5.SelectedIndex = 21
            cbo_6.SelectedIndex = 25
            If Language = _Language.简体中文 Then
                Button2.Text = "重置"
                Button1.Text = "停止"
            ElseIf Language = _Language.繁体中文 Then
                Button2.Text = "重置"
                Button1.Text = "停止"
            Else
                Button2.Text = "ReSetting"
                Button1.Text = "Stop"
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' All six rows are written at column count before any curve is drawn, so each LoadCurve
    ''' already includes this tick's sample. count only advances afterwards.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' "=" binds tighter than "Or", so this reads MainConn Or (UsbConn = 1) Or (UsbConn = 3).
        If MainConn Or UsbConn = 1 Or UsbConn = 3 Then
            fillData(cbo_1.SelectedIndex, 0)
            fillData(cbo_2.SelectedIndex, 1)
            fillData(cbo_3.SelectedIndex, 2)
            fillData(cbo_4.SelectedIndex, 3)
            fillData(cbo_5.SelectedIndex, 4)
            fillData(cbo_6.SelectedIndex, 5)
            LoadCurve(AxTChart1.Series(0), 0)
            LoadCurve(AxTChart1.Series(1), 1)
            LoadCurve(AxTChart1.Series(2), 2)
            LoadCurve(AxTChart1.Series(3), 3)
            LoadCurve(AxTChart1.Series(4), 4)
            LoadCurve(AxTChart1.Series(5), 5)
            If count < DisplayData.GetUpperBound(1) Then count += 1
        End If

    End Sub
    ''' <summary>
    ''' Maps a combo index to a RealTimeData word or word pair and a scale, then stores the result
    ''' in DisplayData(index, count). Format rounds to the shown decimals before the string converts
    ''' back to Double. An index that no Case lists leaves the column as it was. The per-case Title
    ''' is always replaced by the localized name at the end.
    ''' </summary>
    Public Sub fillData(selectNum As Integer, index As UInt16)
        Select Case selectNum
            ' Example: selectNum 2 passes words 5 and 4 to CU16toUInt32, and the result is divided
            ' by 10.
            Case 0, 1, 2, 3, 4, 5
                '1、2、3、4、5、6路电压
                DisplayData(index, count) = Format(CU16toUInt32(RealTimeData(selectNum * 2 + 1), RealTimeData(selectNum * 2)) / 10, "0.0")
                AxTChart1.Series(index).Title = " V "
            Case 6
                '    Hz
                DisplayData(index, count) = Format(RealTimeData(15) / 100, "0.00")
                AxTChart1.Series(index).Title = " Hz "
            ' Offset 28 plus two words per item: selectNum 7 uses words 29 and 28, and selectNum
            ' 12 uses words 39 and 38.
            Case 7, 8, 9, 10, 11, 12
                '    A、B、C单相电压
                DisplayData(index, count) = Format(CU16toUInt32(RealTimeData((selectNum - 7) * 2 + 14 * 2 + 1), RealTimeData((selectNum - 7) * 2 + 14 * 2)) / 10, "0.0")
                AxTChart1.Series(index).Title = " V "
            Case 13
                '    LL电压频率
                DisplayData(index, count) = Format(RealTimeData(43) / 100, "0.00")
                AxTChart1.Series(index).Title = " Hz "
            ' selectNum 14 reads word 58, and selectNum 16 reads word 60.
            Case 14, 15, 16
                '    A、B、C相电流
                DisplayData(index, count) = Format(RealTimeData(58 + selectNum - 14) / 10, "0.0")
                AxTChart1.Series(index).Title = " A "
            ' selectNum 18 uses words 67 and 66, and selectNum 21 uses words 73 and 72.
            Case 18, 19, 20, 21
                ' A、B、C、N相有功功率
                DisplayData(index, count) = Format(CU16toInt32(RealTimeData((selectNum - 18) * 2 + 33 * 2 + 1), RealTimeData((selectNum - 18) * 2 + 33 * 2), False) / 10, "0.0")
                AxTChart1.Series(index).Title = " kW "
            ' selectNum 22 uses words 75 and 74.
            Case 22, 23, 24, 25
                ' A、B、C、N相无功功率
                DisplayData(index, count) = Format(CU16toInt32(RealTimeData((selectNum - 22) * 2 + 37 * 2 + 1), RealTimeData((selectNum - 22) * 2 + 37 * 2), False) / 10, "0.0")
                AxTChart1.Series(index).Title = " kvar "
            ' selectNum 26 uses words 83 and 82.
            Case 26, 27, 28, 29
                ' A、B、C、N相视在功率
                DisplayData(index, count) = Format(CU16toInt32(RealTimeData((selectNum - 26) * 2 + 41 * 2 + 1), RealTimeData((selectNum - 26) * 2 + 41 * 2), False) / 10, "0.0")
                AxTChart1.Series(index).Title = " kvar "
            ' Single words 90 to 93, scaled by 1000 and kept to three decimals.
            Case 30, 31, 32, 33
                ' A、B、C、N相功率因数
                DisplayData(index, count) = Format(RealTimeData(45 * 2 + (selectNum - 30)) / 1000, "0.000")
                AxTChart1.Series(index).Title = " Cosφ "
            Case 35
                '   零序电压
                DisplayData(index, count) = Format(RealTimeData(33 * 3) / 10, "0.0")
                AxTChart1.Series(index).Title = " V "
            ' selectNum 36 reads word 162, and selectNum 37 reads word 163.
            Case 36, 37
                '   A、B相需量电流 offset 81
                DisplayData(index, count) = Format(RealTimeData(162 + selectNum - 36) / 10, "0.0")
                AxTChart1.Series(index).Title = " % "
            Case 41
                '   A、B相需量有功功率 offset 89
                DisplayData(index, count) = Format(CU16toInt32(RealTimeData(112 + 1), RealTimeData(112), False) / 10, "0.0")
                AxTChart1.Series(index).Title = " kW "
            Case 42
                '   A、B相需量无功功率 offset 89
                DisplayData(index, count) = Format(CU16toInt32(RealTimeData(114 + 1), RealTimeData(114), False) / 10, "0.0")
                AxTChart1.Series(index).Title = " kvar "
            Case 43
                '   A、B相需量视在功率 offset 89
                DisplayData(index, count) = Format(CU16toInt32(RealTimeData(116 + 1), RealTimeData(116), False) / 10, "0.0")
                AxTChart1.Series(index).Title = " kVAh "
            Case 44
                '   C相需量有功功率 offset 89
                DisplayData(index, count) = Format(CU16toInt32(RealTimeData(122 + 1), RealTimeData(122), False) / 10, "0.0")
                AxTChart1.Series(index).Title = " kW "
            Case 45
                '   C相需量无功功率 offset 89
                DisplayData(index, count) = Format(CU16toInt32(RealTimeData(120 + 1), RealTimeData(120), False) / 10, "0.0")
                AxTChart1.Series(index).Title = " kvar "
            Case 46
                '   C相需量视在功率 offset 89
            Case 47
                ' Unsigned pair from words 109 and 108.
                DisplayData(index, count) = Format(CU16toUInt32(RealTimeData(108 + 1), RealTimeData(108)) / 10, "0.0")
                AxTChart1.Series(index).Title = " h "
            ' selectNum 50 uses words 153 and 152, and selectNum 53 uses words 159 and 158.
            Case 50, 51, 52, 53  'Offset 98
                '   A、B、C、D路有功功率需量
                DisplayData(index, count) = Format(CU16toInt32(RealTimeData(152 + (selectNum - 50) * 2 + 1), RealTimeData(152 + (selectNum - 50) * 2), False) / 10, "0.0")
                AxTChart1.Series(index).Title = " kW "
            ' selectNum 54 reads word 166, and selectNum 55 reads word 167.
            Case 54, 55 'Offset 98
                '   A、B路电流
                DisplayData(index, count) = Format(RealTimeData(158 + 8 + (selectNum - 54)) / 10, "0.0")
                AxTChart1.Series(index).Title = " % "
            Case 56  'Offset 98
                '   A路有功功率需量
                DisplayData(index, count) = Format(CU16toInt32(RealTimeData(166 + 8), RealTimeData(165 + 8), False) / 10, "0.0")
                AxTChart1.Series(index).Title = " kW "
            Case 57  'Offset 98
                '   A路无功功率需量
                DisplayData(index, count) = Format(CU16toInt32(RealTimeData(164 + 8), RealTimeData(163 + 8), False) / 10, "0.0")
                AxTChart1.Series(index).Title = " kvar "
            Case 58  'Offset 98
                '   A路视在功率需量
                DisplayData(index, count) = Format(CU16toInt32(RealTimeData(168 + 8), RealTimeData(167 + 8), False) / 10, "0.0")
                AxTChart1.Series(index).Title = " kVAh "
            ' The unit follows ConfigList(0).IndataValue. Values 1 and 2 are divided by 10, while
            ' 3 and 4 store word 201 unscaled. Any other value writes nothing.
            Case 63
                '模拟量1
                If BigConfig_1650.ConfigList(0).IndataValue = 1 Then
                    DisplayData(index, count) = Format(RealTimeData(193 + 8) / 10, "0.0")
                    AxTChart1.Series(index).Title = " kW "
                ElseIf BigConfig_1650.ConfigList(0).IndataValue = 2 Then
                    DisplayData(index, count) = Format(RealTimeData(193 + 8) / 10, "0.0")
                    AxTChart1.Series(index).Title = " kvar "
                ElseIf BigConfig_1650.ConfigList(0).IndataValue = 3 Then
                    DisplayData(index, count) = RealTimeData(193 + 8)
                    AxTChart1.Series(index).Title = " kW/kVA "
                ElseIf BigConfig_1650.ConfigList(0).IndataValue = 4 Then
                    DisplayData(index, count) = RealTimeData(193 + 8)
                    AxTChart1.Series(index).Title = " ℃ "
                End If
            ' Same scheme as case 63, but driven by ConfigList(43) and word 202.
            Case 64
                '模拟量2
                If BigConfig_1650.ConfigList(43).IndataValue = 1 Then
                    DisplayData(index, count) = Format(RealTimeData(192 + 8 + 2) / 10, "0.0")
                    AxTChart1.Series(index).Title = " kW "
                ElseIf BigConfig_1650.ConfigList(43).IndataValue = 2 Then
                    DisplayData(index, count) = Format(RealTimeData(192 + 8 + 2) / 10, "0.0")
                    AxTChart1.Series(index).Title = " kvar "
                ElseIf BigConfig_1650.ConfigList(43).IndataValue = 3 Then
                    DisplayData(index, count) = RealTimeData(192 + 8 + 2)
                    AxTChart1.Series(index).Title = " kW/kVA "
                ElseIf BigConfig_1650.ConfigList(43).IndataValue = 4 Then
                    DisplayData(index, count) = RealTimeData(192 + 8 + 2)
                    AxTChart1.Series(index).Title = " ℃ "
                End If
            ' These indices always plot a flat zero line.
            Case 17, 34, 40
                DisplayData(index, count) = 0
            Case 38
                DisplayData(index, count) = RealTimeData(65 + 37)
            Case 39
                DisplayData(index, count) = RealTimeData(65 + 35)
            ' Raw single words, two apart: selectNum 59 reads word 256, and selectNum 62 reads
            ' word 262.
            Case 59, 60, 61, 62 '861 - 864 cao zai zhong
                DisplayData(index, count) = RealTimeData(256 + (selectNum - 59) * 2)
        End Select
        ' The title is looked up by selectNum, so each localized array needs an entry for every
        ' combo index.
        If Language = _Language.简体中文 Then
            AxTChart1.Series(index).Title = Str_Instrument_HGM9420N_C(selectNum)
        ElseIf Language = _Language.繁体中文 Then
            AxTChart1.Series(index).Title = Str_Instrument_HGM9420N_TW(selectNum)
        Else
            AxTChart1.Series(index).Title = Str_Instrument_HGM9420N_E(selectNum)
        End If
    End Sub


    ''' <summary>
    ''' Rebuilds the whole series on every tick from columns 0 to count, with the sample number as
    ''' X. The cost therefore grows with count.
    ''' </summary>
    Private Sub LoadCurve(ByRef Series As ISeries, index As Integer, Optional ByVal x As Integer = 0)
        ' Inclusive bounds give count + 1 elements, which matches the loop below.
        Dim X1(count) As Integer
        Dim Y2(count) As Double
        Series.Clear()
        For i = 0 To count
            X1(i) = i
            Y2(i) = DisplayData(index, i)
        Next
        Series.AddArray(X1.Length, Y2, X1)
        ' Runs once per series, six times per tick. Each run gives the same axes, because the
        ' result depends only on min, max and count.
        SetTChart_MaxMin()
        AxTChart1.Legend.Visible = True
    End Sub
    ''' <summary>
    ''' Fixes the left axis from min and max. It also scrolls the bottom axis so that at most the
    ''' last 50 samples show, plus 10 empty slots ahead.
    ''' </summary>
    Private Sub SetTChart_MaxMin()
        If DisplayData Is Nothing Then Exit Sub
        If DisplayData.Length = 0 Then Exit Sub
        MinY = min
        MaxY = max

        If MinY = 0 Then MinY = -20
        If MaxY < 400 Then MaxY = 400
        AxTChart1.Axis.Left.SetMinMax(MinY * 0.9, MaxY * 1.1)
        ' Example: count 80 gives a bottom range of 30 to 90. With count 20 the range is 0 to 30.
        If count > 50 Then
            AxTChart1.Axis.Bottom.SetMinMax(count - 50, count + 10)
        Else
            AxTChart1.Axis.Bottom.SetMinMax(0, count + 10)
        End If
    End Sub

    ''' <summary>
    ''' Stopping the timer here keeps Tick from running against a closing form.
    ''' </summary>
    Private Sub Frm_Along_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ComCmd.ReadMonitorAlong = False
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Toggles between stopped and running. If the timer is off but pause is False, for example
    ''' because no connection ever started it, nothing happens.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Timer1.Enabled = True And pause = False Then
            Timer1.Enabled = False
            pause = True
        ElseIf pause = True Then
            Timer1.Enabled = True
            pause = False
        End If
    End Sub

    ''' <summary>
    ''' Each default assignment goes through its SelectedIndexChanged handler. For cbo_1 to cbo_5
    ''' that means JC_ITEM compares it with the other boxes' current values, so a default still held
    ''' by a later box is refused with the warning.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        cbo_1.SelectedIndex = 7
        cbo_2.SelectedIndex = 8
        cbo_3.SelectedIndex = 9
        cbo_4.SelectedIndex = 13
        cbo_5.SelectedIndex = 21
        cbo_6.SelectedIndex = 25
        ' Older columns stay in DisplayData, but LoadCurve reads only up to count, so drawing
        ' restarts from column 0.
        count = 0

        AxTChart1.Series(0).Clear()
        AxTChart1.Series(1).Clear()
        AxTChart1.Series(2).Clear()
        AxTChart1.Series(3).Clear()
        AxTChart1.Series(4).Clear()
        AxTChart1.Series(5).Clear()
    End Sub

    ''' <summary>
    ''' Index 0 hides the series. fillData still writes its row every tick.
    ''' </summary>
    Private Sub cbo_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_1.SelectedIndexChanged
        If cbo_1.SelectedIndex = 0 Then
            AxTChart1.Series(0).Active = False
        Else

            ' Restarts the timer only when Button1 has not paused it, so changing a selection does
            ' not undo Stop.
            If Timer1.Enabled = False And pause = False Then
                Timer1.Enabled = True
            End If
            AxTChart1.Series(0).Active = True
            JC_ITEM(cbo_1, 0)
        End If

    End Sub

    Private Sub cbo_2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_2.SelectedIndexChanged
        If cbo_2.SelectedIndex = 0 Then
            AxTChart1.Series(1).Active = False
        Else

            If Timer1.Enabled = False And pause = False Then
                Timer1.Enabled = True
            End If
            AxTChart1.Series(1).Active = True
            JC_ITEM(cbo_2, 1)
        End If

    End Sub

    Private Sub cbo_3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_3.SelectedIndexChanged
        If cbo_3.SelectedIndex = 0 Then
            AxTChart1.Series(2).Active = False
        Else

            If Timer1.Enabled = False And pause = False Then
                Timer1.Enabled = True
            End If
            AxTChart1.Series(2).Active = True
            JC_ITEM(cbo_3, 2)
        End If
    End Sub

    Private Sub cbo_4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_4.SelectedIndexChanged
        If cbo_4.SelectedIndex = 0 Then
            AxTChart1.Series(3).Active = False
        Else

            If Timer1.Enabled = False And pause = False Then
                Timer1.Enabled = True
            End If
            AxTChart1.Series(3).Active = True
            JC_ITEM(cbo_4, 3)
        End If
    End Sub

    Private Sub cbo_5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_5.SelectedIndexChanged
        If cbo_5.SelectedIndex = 0 Then
            AxTChart1.Series(4).Active = False
        Else

            If Timer1.Enabled = False And pause = False Then
                Timer1.Enabled = True
            End If
            AxTChart1.Series(4).Active = True
            JC_ITEM(cbo_5, 4)
        End If

    End Sub

    Private Sub cbo_6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_6.SelectedIndexChanged
        If cbo_6.SelectedIndex = 0 Then
            AxTChart1.Series(5).Active = False
        Else

            If Timer1.Enabled = False And pause = False Then
                Timer1.Enabled = True
            End If
            AxTChart1.Series(5).Active = True

        End If
    End Sub


    ''' <summary>
    ''' Keeps a choice from being used twice among cbo_1 to cbo_5. Tag holds each box's last
    ''' accepted index. On a nonzero duplicate the box reverts to Tag, so several boxes may share
    ''' index 0. If Tag is still unset, Nothing converts to 0, which selects the first item and
    ''' hides the series.
    ''' </summary>
    Private Sub JC_ITEM(ByVal ComBox1 As ComboBox, index As UInt16)
        Dim ComBox() As ComboBox = {cbo_1, cbo_2, cbo_3, cbo_4, cbo_5} '把组合框放在这个数组中
        Dim i As Byte, j As Byte
        ' Finds the changed box's slot. If the box is not in the array, the loop leaves j at 5 and
        ' no slot is skipped below.
        For j = 0 To ComBox.Length - 1
            If ComBox1 Is ComBox(j) Then '用户选择的组合框的位置
                Exit For
            End If
        Next
        For i = 0 To ComBox.Length - 1 '遍历判断
            If j = i Then
                Continue For '排除自身
            End If
            If ComBox1.SelectedIndex = ComBox(i).SelectedIndex Then '判断是否有相同选择项
                If ComBox1.SelectedIndex > 0 Then
                    MsgBox(Info(ParaSet_HPM6_PPU.info_Text.错误), MsgBoxStyle.Exclamation, Info(ParaSet_HPM6_PPU.info_Text.警告))
                    ' This re-raises SelectedIndexChanged, which reactivates the series and
                    ' repeats the check with the old index; the next line keeps the series shown
                    ' for the restored choice.
                    ComBox1.SelectedIndex = ComBox1.Tag
                    AxTChart1.Series(index).Active = (ComBox1.SelectedIndex > 0)
                    Exit Sub

                End If
            End If
        Next
        ' Recorded only once the check passes, so Tag always holds a choice that was unique when
        ' it was made.
        ComBox1.Tag = ComBox1.SelectedIndex
    End Sub
End Class
