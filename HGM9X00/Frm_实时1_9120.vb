' Refreshes a live-data screen on each timer tick. It first runs alarm and input/output handling.
' When ComData_Err or Com_Err is set, it blanks the readings and resets the indicator images.
' Otherwise it formats values from the shared RealTimeData array into labels and pictures.
' ModConfig entries decide which optional readings are shown or greyed out, InitValue(1) picks the
' language of the signal and state texts, and MonitoringControl.ConName picks the divisor for two
' countdowns. Most readings test two sentinel values before any conversion.
Imports NorleNix
Imports NorleNix.My.Resources

Partial Public Class Frm_实时1_9120
    Inherits System.Windows.Forms.Form

    '==================定时器100mS=========================================================
    Private Sub TmrDisplay_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TmrDisplay.Tick
        ' AlarmsDisplay and InputOutput run on every tick before the communication check, so they
        ' still run while the link is down; anything they write to the form can be overwritten by
        ' the code below in the same tick.
        AlarmsDisplay() '报警处理
        InputOutput() '输入输出处理
        ' InputNum is the Byte index for the Panel2 and Panel3 picture loops; each For resets it,
        ' so its initial 0 is never read.
        Dim InputNum As Byte = 0
        ' N walks the state text tables and is compared with raw register values; as a Byte it
        ' limits each table scan to indexes 0-255.
        Dim N As Byte
        ' Either flag sends the tick into the link-down branch, which reads no RealTimeData, so
        ' values left from the last good frame are not shown while the link is down.
        If ComData_Err Or Com_Err Then '如果通讯故障
            ' ModConfig(39) selects what Label1-Label8 show; with 0, GroupBox11 is disabled and
            ' the labels get placeholders in both branches.
            If ModConfig(39) = 0 Then
                GroupBox11.Enabled = False
                Label1.Text = "- - -"                '油压
                Label2.Text = "- - -"                '实时水压
                Label3.Text = "- - -"                '排气温度
                Label4.Text = "- - -"                '环境温度
                Label5.Text = "- - -"                '增压温度
                Label6.Text = "- - -"                '燃油压力
                Label7.Text = "- - -"                '瞬时油耗
                Label8.Text = "- - -"                '累计油耗
            Else
                ' With ModConfig(39) nonzero the same eight labels are blanked but GroupBox11
                ' stays enabled, matching the connected branch, where nonzero means the group
                ' carries live values.
                Label1.Text = "- - -"                '缸体温度
                Label2.Text = "- - -"               '主轴承温度
                Label3.Text = "- - -"            '连杆轴承温度
                Label4.Text = "- - -"           '油湿温度
                Label5.Text = "- - -"           '水湿温度
                Label6.Text = "- - -"              '空气温度
                Label7.Text = "- - -"             '机油压力
                Label8.Text = "- - -"               '增压温度
                GroupBox11.Enabled = True
            End If
            ' Readings outside GroupBox11 are blanked whatever ModConfig(39) holds.
            Label9.Text = "- - -"               '实时转速
            Label10.Text = "- - -"              '交流三相电压A-N
            Label11.Text = "- - -"              '交流三相电压B-N
            Label12.Text = "- - -"              '蓄电池电压
            Label12.Text = "- - -"               '信号强度
            Label32.Text = "- - -"             '缸体温度
            Label33.Text = "- - -"      '主轴承温度
            Label34.Text = "- - -"        '连杆轴承温度
            Label36.Text = "- - -"              '可编程传感器2
            Label35.Text = "- - -"               '可编程传感器1
            Label57.Text = "- - -"              '空气温度
            Label58.Text = "- - -"              '机油压力
            Label38.Text = "- - -"              '燃油位
            Label40.Text = "- - -"              '油湿温度
            ' The three timer labels are blanked here, but GroupBox3 visibility is left as the
            ' last connected tick set it.
            Label90.Text = "- - -"                      '发电启动延时
            Label91.Text = "- - -"                     '发电停止延时
            Label92.Text = "- - -"                    '发电暖机时间
            Label96.Text = "- - -"               '无功功率
            Label97.Text = "- - -"            '有功功率
            Label99.Text = "- - -" '功率因数
            ' All four state texts and their countdown values are blanked; the visibility of the
            ' countdown captions is left unchanged from the last connected tick.
            Label133.Text = "- - -"                      '机组状态
            Label135.Text = "- - -"                      '远程启动状态
            Label137.Text = "- - -"                      'ATS状态
            Label139.Text = "- - -"                      '主机状态
            Label132.Text = "- - -"                      '机组状态
            Label134.Text = "- - -"                      '远程启动状态
            Label136.Text = "- - -"                      'ATS状态
            Label138.Text = "- - -"                      '主机状态
            ' The date and time placeholders keep the separators of the live formats built near
            ' the end of the connected branch.
            Label118.Text = "XX-XX-XX"                                      '日期
            Label120.Text = "XX:XX:XX"                                     '时间
            '""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""'
            PictureBox26.Image = My.Resources.ULight
            ' Every key light is set to the ULight image; in the connected branch LedDisplayN1
            ' sets these same picture boxes again.
            PictureBox27.Image = My.Resources.ULight
            PictureBox29.Image = My.Resources.ULight
            PictureBox30.Image = My.Resources.ULight
            PictureBox31.Image = My.Resources.ULight
            PictureBox32.Image = My.Resources.ULight
            PictureBox33.Image = My.Resources.ULight
            PictureBox34.Image = My.Resources.ULight
            PictureBox35.Image = My.Resources.ULight
            '""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""'
            PictureBox6.Visible = True '手动
            ' All four mode pictures are forced visible here; the connected branch does not set
            ' them directly and calls ControlTypeVisible instead.
            PictureBox7.Visible = True '自/半自动
            PictureBox18.Visible = True '远程
            PictureBox19.Visible = True '停止
            '""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""'
            For InputNum = 0 To Panel2.Controls.Count - 1  '开关量输入口
                ' Every child of Panel2 is cast to PictureBox, so any other control type placed in
                ' Panel2 makes CType throw InvalidCastException on this tick; the same holds for
                ' Panel3 below.
                CType(Panel2.Controls(InputNum), PictureBox).Image = My.Resources.开关_断
            Next
            '""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""'
            For InputNum = 0 To Panel3.Controls.Count - 1 '逻辑输出
                ' Panel3 is updated only in this link-down branch; the connected branch has no
                ' loop over it.
                CType(Panel3.Controls(InputNum), PictureBox).Image = My.Resources.ULight
            Next
            '""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""'
            PictureBox14.Image = My.Resources.ULight '闭合
            PictureBox15.Image = My.Resources.ULight '跳闸
            PictureBox16.Image = My.Resources.ULight '报警
            PictureBox17.Image = My.Resources.ULight '警告
            PictureBox18.Image = My.Resources.ULight '停机
            PictureBox19.Image = My.Resources.ULight '记录
            PictureBox24.Image = My.Resources.ULight '自/半自动时的预升压状态
            PictureBox25.Image = My.Resources.ULight '自/半自动时的油泵低压状态
            '""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""'
            PictureBox13.Image = My.Resources.急停_合
        Else
            ' ControlTypeVisible runs first in the connected branch, before any label is filled.
            ControlTypeVisible() '设置可见
            ' The same ModConfig(39) rule applies as in the link-down branch: 0 disables
            ' GroupBox11 and shows placeholders, and any other value formats registers 115-125 and
            ' enables the group at the end.
            If ModConfig(39) = 0 Then        '模拟量选择
                GroupBox11.Enabled = False
                Label1.Text = "- - -"                '油压
                Label2.Text = "- - -"                '实时水压
                Label3.Text = "- - -"                '排气温度
                Label4.Text = "- - -"                '环境温度
                Label5.Text = "- - -"                '增压温度
                Label6.Text = "- - -"                '燃油压力
                Label7.Text = "- - -"                '瞬时油耗
                Label8.Text = "- - -"                '累计油耗
            Else
                '/////////////////////////////////////////////////////////////////////////////////////'  
                If RealTimeData(117) = 32767 Then '油压 0x1754
                    ' 32767 and 32766 are tested before any conversion, so neither sentinel is
                    ' scaled into a number; 32767 yields plus signs and 32766 hash signs in every
                    ' unit.
                    Label1.Text = "++++kPa,++++bar,++++psi"
                ElseIf RealTimeData(117) = 32766 Then '"####"
                    Label1.Text = "####kPa,####bar,####psi"
                Else
                    ' The raw register is shown as kPa, divided by 100 for bar and multiplied by
                    ' 0.145 for psi; a value of 250 reads 250kPa,2.50bar,36.25psi.
                    Label1.Text = RealTimeData(117) & "kPa," & Format(RealTimeData(117) / 100.0, "0.00") & "bar," & Format(RealTimeData(117) * 0.145, "0.00") & "psi"
                End If
                '/////////////////////////////////////////////////////////////////////////////////////'  
                If RealTimeData(118) = 32767 Then '实时水压 0x1755
                    Label2.Text = "++++kPa,++++bar,++++psi"
                ElseIf RealTimeData(118) = 32766 Then '"####"
                    Label2.Text = "####kPa,####bar,####psi"
                Else
                    ' The same pressure format as Label1, applied to register 118.
                    Label2.Text = RealTimeData(118) & "kPa," & Format(RealTimeData(118) / 100.0, "0.00") & "bar," & Format(RealTimeData(118) * 0.145, "0.00") & "psi"
                End If
                '/////////////////////////////////////////////////////////////////////////////////////'  
                If RealTimeData(119) = 32767 Then '排气温度 0x1756
                    Label3.Text = "++++°C,++++°F"
                ElseIf RealTimeData(119) = 32766 Then '"####"
                    Label3.Text = "####°C,####°F"
                Else
                    ' Temperatures pass through SharedFun.Cint16 before display, and Fahrenheit is
                    ' 32 + °C × 1.8 with format "###" rounding to a whole number; a value of 25
                    ' gives 25°C,77°F.
                    Label3.Text = SharedFun.Cint16(RealTimeData(119)) & "°C," & Format(32 + SharedFun.Cint16(RealTimeData(119)) * 1.8, "###") & "°F"
                End If
                '/////////////////////////////////////////////////////////////////////////////////////'  
                If RealTimeData(120) = 32767 Then '环境温度 0x1757
                    Label4.Text = "++++°C,++++°F"
                ElseIf RealTimeData(120) = 32766 Then '"####"
                    Label4.Text = "####°C,####°F"
                Else
                    ' The same temperature format, applied to register 120.
                    Label4.Text = SharedFun.Cint16(RealTimeData(120)) & "°C," & Format(32 + SharedFun.Cint16(RealTimeData(120)) * 1.8, "###") & "°F"
                End If
                '/////////////////////////////////////////////////////////////////////////////////////'  
                If RealTimeData(121) = 32767 Then '增压温度 0x1758
                    Label5.Text = "++++°C,++++°F"
                ElseIf RealTimeData(121) = 32766 Then '"####"
                    Label5.Text = "####°C,####°F"
                Else
                    ' The same temperature format, applied to register 121.
                    Label5.Text = SharedFun.Cint16(RealTimeData(121)) & "°C," & Format(32 + SharedFun.Cint16(RealTimeData(121)) * 1.8, "###") & "°F"
                End If
                '/////////////////////////////////////////////////////////////////////////////////////'  
                If RealTimeData(122) = 32767 Then '燃油压力 0x1759
                    Label6.Text = "++++kPa,++++bar,++++psi"
                ElseIf RealTimeData(122) = 32766 Then '"####"
                    Label6.Text = "####kPa,####bar,####psi"
                Else
                    ' The same kPa/bar/psi conversion as Label1, applied to register 122.
                    Label6.Text = RealTimeData(122) & "kPa," & Format(RealTimeData(122) / 100.0, "0.00") & "bar," & Format(RealTimeData(122) * 0.145, "0.00") & "psi"
                End If
                '/////////////////////////////////////////////////////////////////////////////////////'  
                If RealTimeData(123) = 32767 Then '瞬时油耗 0x175A
                    Label7.Text = "++++ L/h"
                ElseIf RealTimeData(123) = 32766 Then '"####"
                    Label7.Text = "#### L/h"
                Else
                    ' Register 123 is in tenths, so 1234 displays as 123.4 L/h; the 0 before the
                    ' decimal point in the format makes 5 read 0.5 rather than .5.
                    Label7.Text = Format(RealTimeData(123) / 10.0, "#######0.0") & " L/h"
                End If
                '/////////////////////////////////////////////////////////////////////////////////////'  
                If RealTimeData(115) = 32767 Then '燃油位 0x1753
                    ' Label38 is filled only when ModConfig(39) is nonzero; with 0 it is not
                    ' assigned and keeps whatever text it last had.
                    Label38.Text = "+++%"
                ElseIf RealTimeData(115) = 32766 Then '"####"
                    Label38.Text = "###%"
                Else   '通道采集的数据0-1000精度0.1%，传感器参数0-100精度1%
                    ' The raw value is shown with a percent sign and no scaling, whatever range
                    ' the channel uses.
                    Label38.Text = RealTimeData(115) & "%"
                End If
                '/////////////////////////////////////////////////////////////////////////////////////'  
                If RealTimeData(116) = 32767 Then '油湿温度 0x1762
                    Label40.Text = "++++°C"
                ElseIf RealTimeData(116) = 32766 Then '"####"
                    Label40.Text = "####°C"
                Else  '通道采集的数据0-1000，精度1
                    ' Register 116 passes through SharedFun.Cint16 and is shown in °C only, with
                    ' no Fahrenheit part; like Label38, it is left untouched when ModConfig(39) is
                    ' 0.
                    Label40.Text = SharedFun.Cint16(RealTimeData(116)) & "°C"
                End If
                '/////////////////////////////////////////////////////////////////////////////////////'  
                If ((CInt(RealTimeData(125)) << 16) + RealTimeData(124)) = &H7FFFFFFF Then '累计油耗 0x176A
                    ' Two registers are joined, with 125 shifted 16 bits as the high word and 124
                    ' added as the low word, so 1 and 500 give 65536 + 500 = 66036. CInt makes the
                    ' shift act on a 32-bit Integer, and the sentinels are tested on the joined
                    ' value as &H7FFFFFFF and &H7FFFFFFE.
                    Label8.Text = "++++ L"
                ElseIf ((CInt(RealTimeData(125)) << 16) + RealTimeData(124)) = &H7FFFFFFE Then '"###########"
                    Label8.Text = "#### L"
                Else
                    ' The joined value is printed as a plain integer in litres, with no scaling.
                    Label8.Text = ((CInt(RealTimeData(125)) << 16) + RealTimeData(124)) & " L"
                End If
                ' GroupBox11 is enabled on every tick with ModConfig(39) nonzero, which undoes a
                ' disable left by an earlier tick where it was 0.
                GroupBox11.Enabled = True
            End If
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If RealTimeData(94) = 32767 Then '被采集频率
                ' Speed is raw register 94 with an r/min suffix, after the same two sentinel
                ' tests.
                Label9.Text = "++++ r/min "
            ElseIf RealTimeData(94) = 32766 Then '"##"
                Label9.Text = "#### r/min "
            Else
                Label9.Text = RealTimeData(94) & " r/min "
            End If
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If RealTimeData(95) = 32767 Then '交流三相电压A-N
                Label10.Text = "++++ V"
            ElseIf RealTimeData(95) = 32766 Then '"####"
                Label10.Text = "#### V"
            Else
                ' Register 95 is in tenths of a volt, so 2305 shows as 230.5 V; the format
                ' "###0.0" always keeps at least one integer digit.
                Label10.Text = Format(RealTimeData(95) / 10.0, "###0.0") & " V"
            End If
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If RealTimeData(96) = 32767 Then '交流三相电压B-N
                Label11.Text = "++++ V"
            ElseIf RealTimeData(96) = 32766 Then '"####"
                Label11.Text = "#### V"
            Else
                ' The same tenths-of-a-volt scaling, applied to register 96.
                Label11.Text = Format(RealTimeData(96) / 10.0, "###0.0") & " V "
            End If
            '/////////////////////////////////////////////////////////////////////////////////////'            
            '/////////////////////////////////////////////////////////////////////////////////////'
            If ModConfig(152) = 1 Then '信号强度 0x B0
                ' The signal-strength caption and value appear only when ModConfig(152) is exactly
                ' 1; any other value hides both.
                Label115.Visible = True
                Label12.Visible = True
                ' InitValue(1) picks the text set, and any value other than 0, 1 or 2 leaves
                ' Label12's previous text. Register 97 bands are: 0 or 32 and above is no signal,
                ' 24-31 strong, 9-23 medium, and the rest weak, so 8 reads weak and 9 medium.
                If InitValue(1) = 0 Then '中文
                    If RealTimeData(97) = 0 Or RealTimeData(97) >= 32 Then
                        Label12.Text = "无信号"
                    ElseIf (RealTimeData(97) >= 24) And (RealTimeData(97) < 32) Then
                        Label12.Text = "强"
                    ElseIf (RealTimeData(97) > 8) And (RealTimeData(97) < 24) Then
                        Label12.Text = "中"
                    Else
                        Label12.Text = "弱"
                    End If
                ElseIf InitValue(1) = 2 Then '繁体
                    ' The same bands as above, with the second-language text.
                    If RealTimeData(97) = 0 Or RealTimeData(97) >= 32 Then
                        Label12.Text = "無信號"
                    ElseIf (RealTimeData(97) >= 24) And (RealTimeData(97) < 32) Then
                        Label12.Text = "强"
                    ElseIf (RealTimeData(97) > 8) And (RealTimeData(97) < 24) Then
                        Label12.Text = "中"
                    Else
                        Label12.Text = "弱"
                    End If
                ElseIf InitValue(1) = 1 Then '英文
                    ' The same bands again, with English text.
                    If RealTimeData(97) = 0 Or RealTimeData(97) >= 32 Then
                        Label12.Text = "No Signal"
                    ElseIf (RealTimeData(97) >= 24) And (RealTimeData(97) < 32) Then
                        Label12.Text = "Strong"
                    ElseIf (RealTimeData(97) > 8) And (RealTimeData(97) < 24) Then
                        Label12.Text = "Medium"
                    Else
                        Label12.Text = "Weak"
                    End If
                End If
            Else
                Label115.Visible = False
                Label12.Visible = False
            End If


            ' Each optional reading below follows one pattern: a ModConfig entry of 0 disables the
            ' caption and value labels and sets a placeholder, and anything else fills the value
            ' and enables both. ModConfig entries 278, 329, 372, 1069 and 1112 gate registers 102,
            ' 104, 106, 108 and 110 in that order.
            If ModConfig(278) = 0 Then    '缸体温度 0x1760
                Label27.Enabled = False
                Label32.Enabled = False
                Label32.Text = "- - -"
            Else
                If RealTimeData(102) = 32767 Then
                    Label32.Text = "++++°C,++++°F"
                ElseIf RealTimeData(102) = 32766 Then '"####"
                    Label32.Text = "####°C,####°F"
                Else
                    ' The same temperature format as Label3, applied to register 102.
                    Label32.Text = SharedFun.Cint16(RealTimeData(102)) & "°C," & Format(32 + SharedFun.Cint16(RealTimeData(102)) * 1.8, "###") & "°F"
                End If
                Label27.Enabled = True
                Label32.Enabled = True
            End If

            If ModConfig(329) = 0 Then    '主轴承温度 0x1763
                Label28.Enabled = False
                Label33.Enabled = False
                Label33.Text = "- - -"
            Else
                If RealTimeData(104) = 32767 Then
                    Label33.Text = "++++kPa" '缸体温度
                ElseIf RealTimeData(104) = 32766 Then '"####"
                    Label33.Text = "####kPa" '缸体温度
                Else
                    ' Register 104 is shown raw with a kPa suffix and no conversion to bar or psi.
                    Label33.Text = RealTimeData(104) & "kPa"
                End If
                Label28.Enabled = True
                Label33.Enabled = True
            End If

            If ModConfig(372) = 0 Then '连杆轴承温度 0x1765
                Label29.Enabled = False
                Label34.Enabled = False
                Label34.Text = "- - -"
            Else
                If RealTimeData(106) = 32767 Then
                    Label34.Text = "++++%"
                ElseIf RealTimeData(106) = 32766 Then
                    Label34.Text = "####%"
                Else  '通道采集的数据0-1000精度0.1%，传感器参数0-100精度1%
                    ' Register 106 is shown raw with a percent sign.
                    Label34.Text = RealTimeData(106) & "%" '主轴承
                End If
                Label29.Enabled = True
                Label34.Enabled = True
            End If

            If ModConfig(1069) = 0 Then  '空气温度 0x1767
                Label41.Enabled = False
                Label57.Enabled = False
                Label57.Text = "- - -"
            Else
                If RealTimeData(108) = 32767 Then
                    Label57.Text = "++++°C,++++°F"
                ElseIf RealTimeData(108) = 32766 Then '"####"
                    Label57.Text = "####°C,####°F"
                Else
                    ' The same temperature format, applied to register 108.
                    Label57.Text = SharedFun.Cint16(RealTimeData(108)) & "°C," & Format(32 + SharedFun.Cint16(RealTimeData(108)) * 1.8, "###") & "°F"
                End If
                Label41.Enabled = True
                Label57.Enabled = True
            End If

            If ModConfig(1112) = 0 Then '机油压力
                Label48.Enabled = False
                Label58.Enabled = False
                Label58.Text = "- - -"
            Else
                If RealTimeData(110) = 32767 Then
                    Label58.Text = "++++°C,++++°F"
                ElseIf RealTimeData(110) = 32766 Then '"####"
                    Label58.Text = "####°C,####°F"
                Else
                    ' Register 110 uses the temperature format, with SharedFun.Cint16 and a
                    ' Fahrenheit part.
                    Label58.Text = SharedFun.Cint16(RealTimeData(110)) & "°C," & Format(32 + SharedFun.Cint16(RealTimeData(110)) * 1.8, "###") & "°F"
                End If
                Label48.Enabled = True
                Label58.Enabled = True
            End If

            ' Programmable sensor 1 is gated by ModConfig(419), and its display type comes from
            ' ModConfig(418) minus 1.
            If ModConfig(419) = 0 Then
                Label30.Enabled = False
                Label35.Enabled = False
                Label35.Text = "- - -"
            Else
                ' SensorName runs before the value is formatted, on every tick while the sensor is
                ' enabled.
                SensorName("可编程传感器1") '显示传感器名称
                ' A ModConfig(418) value of 1, 2 or 3 selects the temperature, pressure or percent
                ' format for register 112. Any other value matches no Case, so Label35 keeps its
                ' previous text while its labels are still enabled.
                Select Case ModConfig(418) - 1
                    Case 0 '水温
                        If RealTimeData(112) = 32767 Then
                            Label35.Text = "++++°C,++++°F"
                        ElseIf RealTimeData(112) = 32766 Then '"####"
                            Label35.Text = "####°C,####°F"
                        Else
                            Label35.Text = SharedFun.Cint16(RealTimeData(112)) & "°C," & Format(32 + SharedFun.Cint16(RealTimeData(112)) * 1.8, "###") & "°F"
                        End If
                    Case 1 '压力
                        If RealTimeData(112) = 32767 Then
                            Label35.Text = "++++kPa,++++bar,++++psi"
                        ElseIf RealTimeData(112) = 32766 Then
                            Label35.Text = "####kPa,####bar,####psi"
                        Else
                            ' The pressure case uses the same kPa/bar/psi conversion as Label1.
                            Label35.Text = RealTimeData(112) & "kPa," & Format(RealTimeData(112) / 100.0, "0.00") & "bar," & Format(RealTimeData(112) * 0.145, "0.00") & "psi"
                        End If
                    Case 2  '百分比
                        If RealTimeData(112) = 32767 Then
                            Label35.Text = "++++%"
                        ElseIf RealTimeData(112) = 32766 Then '"####"
                            Label35.Text = "####%"
                        Else  '通道采集的数据0-1000精度0.1%，传感器参数0-100精度1%
                            Label35.Text = RealTimeData(112) & "%"
                        End If
                End Select
                Label30.Enabled = True
                Label35.Enabled = True
            End If

            ' Programmable sensor 2 follows sensor 1, using ModConfig(462) as the gate,
            ' ModConfig(461) as the type and register 114 as the value.
            If ModConfig(462) = 0 Then  '机油压力
                Label31.Enabled = False
                Label36.Enabled = False
                Label36.Text = "- - -"
            Else
                SensorName("可编程传感器2") '显示传感器名称
                ' As with sensor 1, a type value outside 1-3 leaves Label36's text unchanged.
                Select Case ModConfig(461) - 1
                    Case 0 '水温
                        If RealTimeData(114) = 32767 Then
                            Label36.Text = "++++°C,++++°F"
                        ElseIf RealTimeData(114) = 32766 Then '"####"
                            Label36.Text = "####°C,####°F"
                        Else
                            Label36.Text = SharedFun.Cint16(RealTimeData(114)) & "°C," & Format(32 + SharedFun.Cint16(RealTimeData(114)) * 1.8, "###") & "°F"
                        End If
                    Case 1 '压力
                        If RealTimeData(114) = 32767 Then '0xFFFF
                            Label36.Text = "++++kPa,++++bar,++++psi"
                        ElseIf RealTimeData(114) = 32766 Then '"####"
                            Label36.Text = "####kPa,####bar,####psi"
                        Else
                            Label36.Text = RealTimeData(114) & "kPa," & Format(RealTimeData(114) / 100.0, "0.00") & "bar," & Format(RealTimeData(114) * 0.145, "0.00") & "psi"
                        End If
                    Case 2  '百分比
                        If RealTimeData(114) = 32767 Then
                            Label36.Text = "++++%"
                        ElseIf RealTimeData(114) = 32766 Then '"####"
                            Label36.Text = "####%"
                        Else
                            Label36.Text = RealTimeData(114) & "%"
                        End If
                End Select
                Label31.Enabled = True
                Label36.Enabled = True
            End If
            '/////////////////////////////////////////////////////////////////////////////////
            '''''''''''''''''''''
            GroupBox3.Visible = IIf(ModConfig(267) = 1, True, False)
            ' GroupBox3 shows only when ModConfig(267) is 1, and Label90 copies that visibility,
            ' while Label91 and Label92 are updated whatever its value.
            Label90.Visible = GroupBox3.Visible   '发电启动延时 (ms) 0x172D   0-3600s 0.1s
            ' Registers 164-166 are joined with colons, the first unpadded and the other two
            ' padded to two digits, so 1, 5 and 9 read 1:05:09.
            Label90.Text = Format(RealTimeData(164), "######0:") & Format(RealTimeData(165), "00:") & Format(RealTimeData(166), "00")

            ' The same three-field layout, built from registers 152-154.
            Label91.Text = Format(RealTimeData(152), "######0:") & Format(RealTimeData(153), "00:") & Format(RealTimeData(154), "00")
            '''''''''''''''''''''
            Label92.Text = RealTimeData(155) '暖机时间
            '''''''''''''''''''''
            Label96.Text = Format(SharedFun.CU16toInt32(RealTimeData(157), RealTimeData(156)) / 10, "0.0") '无功功率 0x1767
            ' Each power value joins a register pair through SharedFun.CU16toInt32, higher index
            ' first, and divides by 10 to one decimal, so a joined 1234 shows as 123.4.
            Label97.Text = Format(SharedFun.CU16toInt32(RealTimeData(159), RealTimeData(158)) / 10, "0.0") '有功功率 0x1769     kW
            Label99.Text = Format(SharedFun.CU16toInt32(RealTimeData(161), RealTimeData(160)) / 10, "0.0") '功率因数     0.1
            '''''''''''''''''''''
            Label118.Text = "20" + Microsoft.VisualBasic.Right(Format(RealTimeData(178), "00"), 2) & "-" & Microsoft.VisualBasic.Right(Format(RealTimeData(179), "00"), 2) & "-" & Format(RealTimeData(180), "00")                                      '日期 
            ' The date above is "20" plus the last two digits of register 178, then registers 179
            ' and 180; Right keeps only two digits of 178 and 179 even if they hold more. The time
            ' pads registers 182-184 to two digits, so 9, 5 and 3 read 09:05:03.
            Label120.Text = Format(RealTimeData(182), "00") & ":" & Format(RealTimeData(183), "00") & ":" & Format(RealTimeData(184), "00")                                     '时间 x:x:x
            '""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""
            If InitValue(1) = 0 Then '中文
                ' Each state block scans a text table from 0 to its upper bound and stops at the
                ' index equal to the state register. A register value past the table's end matches
                ' nothing, so the state and countdown labels keep their previous text and
                ' visibility; the same happens when InitValue(1) is not 0, 1 or 2.
                For N = 0 To UBound(EngState_C)                    '机组状态 0x175E HGM9560为0x17B9
                    If N = RealTimeData(142) Then
                        Label132.Text = EngState_C(N)
                        ' For states 0, 2, 8, 9 and 14 the countdown caption and value are hidden;
                        ' any other state shows register 143 raw with an "s" suffix.
                        If N = 0 Or N = 2 Or N = 8 Or N = 9 Or N = 14 Then
                            Label126.Visible = False
                            Label133.Visible = False
                        Else '0-3600s 0.1S                           '机组状态 0x175E HGM9560为0x17B9
                            Label133.Text = RealTimeData(143) & "s"
                            Label126.Visible = True
                            Label133.Visible = True
                        End If
                        Exit For
                    End If
                Next
                '""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""'
                For N = 0 To UBound(RemoteStartState_C)
                    ' The remote-start state comes from register 144, and only state 0 hides its
                    ' countdown.
                    If N = RealTimeData(144) Then                               '远程启动状态 0x175F
                        Label134.Text = RemoteStartState_C(N)
                        If N = 0 Then
                            Label142.Visible = False
                            Label135.Visible = False
                        Else '相应项同VI745                         '0-3600s  HGM9560 0.05s  其它0.1s
                            ' The countdown in register 145 is divided by 20 when ConName equals
                            ' one of the five listed names and by 10 otherwise, then rounded by
                            ' CLng to whole seconds; a value of 300 shows as 15s or 30s.
                            If MonitoringControl.ConName = "HGM9510" Or _
                                MonitoringControl.ConName = "HGM9520" Or _
                                MonitoringControl.ConName = "HGM9560" Or _
                                MonitoringControl.ConName = "HGM9530" Or _
                                MonitoringControl.ConName = "HGM9540" Then
                                Label135.Text = CLng(RealTimeData(145) / 20) & "s" '远程启动状态 0x175F
                            Else
                                Label135.Text = CLng(RealTimeData(145) / 10) & "s" '远程启动状态 0x175F
                            End If
                            Label142.Visible = True
                            Label135.Visible = True
                        End If
                        Exit For
                    End If
                Next
                '""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""'
                For N = 0 To UBound(MonitoringControl.ATSState_C)
                    If N = RealTimeData(146) Then                               'ATS状态 0x1760
                        Label136.Text = MonitoringControl.ATSState_C(N)
                        ' The ATS countdown is hidden for states 0, 1, 2 and 7-10; other states
                        ' show register 147 raw, without the divide-by-10 or divide-by-20 used for
                        ' the other two countdowns.
                        If N = 0 Or N = 1 Or N = 2 Or N = 7 Or N = 8 Or N = 9 Or N = 10 Then
                            Label103.Visible = False
                            Label137.Visible = False
                        Else '0-1000 0.1S  HGM9560 0.05             
                            Label137.Text = RealTimeData(147) & "s"     'ATS状态 0x1760
                            Label103.Visible = True
                            Label137.Visible = True
                        End If
                        Exit For
                    End If
                Next
                '""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""
                For N = 0 To UBound(ParaSet.MainState_C)
                    If N = RealTimeData(148) Then                               '主机状态 0x1761
                        Label138.Text = ParaSet.MainState_C(N)
                        ' The main state hides its countdown only for 0 and 2, and register 149
                        ' uses the same divisor choice as the remote-start countdown.
                        If N = 0 Or N = 2 Then
                            Label131.Visible = False
                            Label139.Visible = False
                        Else           '0-1000 0.1S  HGM9560 0.05 HGM6110N 1S
                            If MonitoringControl.ConName = "HGM9510" Or _
                                MonitoringControl.ConName = "HGM9520" Or _
                                MonitoringControl.ConName = "HGM9560" Or _
                                MonitoringControl.ConName = "HGM9530" Or _
                                MonitoringControl.ConName = "HGM9540" Then
                                Label139.Text = CLng(RealTimeData(149) / 20) & "s"   '主机状态 0x1761
                            Else
                                Label139.Text = CLng(RealTimeData(149) / 10) & "s"   '主机状态 0x1761
                            End If
                            Label131.Visible = True
                            Label139.Visible = True
                        End If
                        Exit For
                    End If
                Next
                '""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""'  
            ElseIf InitValue(1) = 2 Then '繁体
                ' These are the same four scans as the first language block, reading the
                ' second-language tables. The hide lists and divisors are identical, so a change
                ' to one language block has to be repeated in all three.
                For N = 0 To UBound(EngState_TW)                    '机组状态 0x175E HGM9560为0x17B9
                    If N = RealTimeData(142) Then
                        Label132.Text = EngState_TW(N)
                        If N = 0 Or N = 2 Or N = 8 Or N = 9 Or N = 14 Then
                            Label126.Visible = False
                            Label133.Visible = False
                        Else '0-3600s 0.1S                           '机组状态 0x175E HGM9560为0x17B9
                            Label133.Text = RealTimeData(143) & "s"
                            Label126.Visible = True
                            Label133.Visible = True
                        End If
                        Exit For
                    End If
                Next
                '""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""'
                For N = 0 To UBound(RemoteStartState_TW)
                    If N = RealTimeData(144) Then                               '远程启动状态 0x175F
                        Label134.Text = RemoteStartState_TW(N)
                        If N = 0 Then
                            Label142.Visible = False
                            Label135.Visible = False
                        Else '相应项同VI745                         '0-3600s  HGM9560 0.05s  其它0.1s
                            If MonitoringControl.ConName = "HGM9510" Or _
                                MonitoringControl.ConName = "HGM9520" Or _
                                MonitoringControl.ConName = "HGM9560" Or _
                                MonitoringControl.ConName = "HGM9530" Or _
                                MonitoringControl.ConName = "HGM9540" Then
                                Label135.Text = CLng(RealTimeData(145) / 20) & "s" '远程启动状态 0x175F
                            Else
                                Label135.Text = CLng(RealTimeData(145) / 10) & "s" '远程启动状态 0x175F
                            End If
                            Label142.Visible = True
                            Label135.Visible = True
                        End If
                        Exit For
                    End If
                Next
                '""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""'
                For N = 0 To UBound(MonitoringControl.ATSState_TW)
                    If N = RealTimeData(146) Then                               'ATS状态 0x1760
                        Label136.Text = MonitoringControl.ATSState_TW(N)
                        If N = 0 Or N = 1 Or N = 2 Or N = 7 Or N = 8 Or N = 9 Or N = 10 Then
                            Label103.Visible = False
                            Label137.Visible = False
                        Else '0-1000 0.1S  HGM9560 0.05             
                            Label137.Text = RealTimeData(147) & "s"     'ATS状态 0x1760
                            Label103.Visible = True
                            Label137.Visible = True
                        End If
                        Exit For
                    End If
                Next
                '""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""'
                For N = 0 To UBound(ParaSet.MainState_TW)
                    If N = RealTimeData(148) Then                               '主机状态 0x1761
                        Label138.Text = ParaSet.MainState_TW(N)
                        If N = 0 Or N = 2 Then
                            Label131.Visible = False
                            Label139.Visible = False
                        Else           '0-1000 0.1S  HGM9560 0.05 HGM6110N 1S
                            If MonitoringControl.ConName = "HGM9510" Or _
                                MonitoringControl.ConName = "HGM9520" Or _
                                MonitoringControl.ConName = "HGM9560" Or _
                                MonitoringControl.ConName = "HGM9530" Or _
                                MonitoringControl.ConName = "HGM9540" Then
                                Label139.Text = CLng(RealTimeData(149) / 20) & "s"   '主机状态 0x1761
                            Else
                                Label139.Text = CLng(RealTimeData(149) / 10) & "s"   '主机状态 0x1761
                            End If
                            Label131.Visible = True
                            Label139.Visible = True
                        End If
                        Exit For
                    End If
                Next
            ElseIf InitValue(1) = 1 Then '英文
                ' The English tables, with the same hide lists and divisors as the other two
                ' blocks.
                For N = 0 To UBound(EngState_E)                    '机组状态 0x175E HGM9560为0x17B9
                    If N = RealTimeData(142) Then
                        Label132.Text = EngState_E(N)
                        If N = 0 Or N = 2 Or N = 8 Or N = 9 Or N = 14 Then
                            Label126.Visible = False
                            Label133.Visible = False
                        Else '0-3600s 0.1S                           '机组状态 0x175E HGM9560为0x17B9
                            Label133.Text = RealTimeData(143) & "s"
                            Label126.Visible = True
                            Label133.Visible = True
                        End If
                        Exit For
                    End If
                Next
                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' 
                For N = 0 To UBound(RemoteStartState_E)
                    If N = RealTimeData(144) Then                               '远程启动状态 0x175F
                        Label134.Text = RemoteStartState_E(N)
                        If N = 0 Then
                            Label142.Visible = False
                            Label135.Visible = False
                        Else '相应项同VI745                         '0-3600s  HGM9560 0.05s  其它0.1s
                            If MonitoringControl.ConName = "HGM9510" Or _
                                MonitoringControl.ConName = "HGM9520" Or _
                                MonitoringControl.ConName = "HGM9560" Or _
                                MonitoringControl.ConName = "HGM9530" Or _
                                MonitoringControl.ConName = "HGM9540" Then
                                Label135.Text = CLng(RealTimeData(145) / 20) & "s" '远程启动状态 0x175F
                            Else
                                Label135.Text = CLng(RealTimeData(145) / 10) & "s" '远程启动状态 0x175F
                            End If
                            Label142.Visible = True
                            Label135.Visible = True
                        End If
                        Exit For
                    End If
                Next
                '''''''''''''''''''''''''''''''''''''''''''''''''''
                For N = 0 To UBound(MonitoringControl.ATSState_E)
                    If N = RealTimeData(146) Then                               'ATS状态 0x1760
                        Label136.Text = MonitoringControl.ATSState_E(N)
                        If N = 0 Or N = 1 Or N = 2 Or N = 7 Or N = 8 Or N = 9 Or N = 10 Then
                            Label103.Visible = False
                            Label137.Visible = False
                        Else '0-1000 0.1S  HGM9560 0.05             
                            Label137.Text = RealTimeData(147) & "s"     'ATS状态 0x1760
                            Label103.Visible = True
                            Label137.Visible = True
                        End If
                        Exit For
                    End If
                Next
                '' '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                For N = 0 To UBound(ParaSet.MainState_E)
                    If N = RealTimeData(148) Then                               '主机状态 0x1761
                        Label138.Text = ParaSet.MainState_E(N)
                        If N = 0 Or N = 2 Then
                            Label131.Visible = False
                            Label139.Visible = False
                        Else           '0-1000 0.1S  HGM9560 0.05 HGM6110N 1S
                            If MonitoringControl.ConName = "HGM9510" Or _
                                MonitoringControl.ConName = "HGM9520" Or _
                                MonitoringControl.ConName = "HGM9560" Or _
                                MonitoringControl.ConName = "HGM9530" Or _
                                MonitoringControl.ConName = "HGM9540" Then
                                Label139.Text = CLng(RealTimeData(149) / 20) & "s"   '主机状态 0x1761
                            Else
                                Label139.Text = CLng(RealTimeData(149) / 10) & "s"   '主机状态 0x1761
                            End If
                            Label131.Visible = True
                            Label139.Visible = True
                        End If
                        Exit For
                    End If
                Next
            End If
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''    
            '''''''显示按钮输入''''''''' {空,静音,消声,---,启动,停止,手动,自动,远程,复位,---,报警停止,输入,报警,电锁,跳闸}
            LedDisplayN1(PictureBox26, 0, 11) '复位/试灯
            ' Key lights are set through LedDisplayN1 with a picture box, a first number of 0 or
            ' 43, and a bit position. They are the same boxes that the link-down branch sets to
            ' ULight, so a light added here also needs a line there.
            LedDisplayN1(PictureBox27, 0, 10) '手动  [217]
            LedDisplayN1(PictureBox29, 0, 9) '自动  [218]                       
            LedDisplayN1(PictureBox30, 43, 0) '远程{启动}   (远程启停时才高亮显示)
            LedDisplayN1(PictureBox31, 43, 1) '远程{停止}   (远程启停时才高亮显示)
            LedDisplayN1(PictureBox32, 43, 2) '{启动}      [219]
            LedDisplayN1(PictureBox33, 43, 3) '{停止/复位}  [220]
            LedDisplayN1(PictureBox34, 0, 0) '开关          
            LedDisplayN1(PictureBox35, 43, 4) '{报警停止}  [233]
            ''''''''''''''''''''
            For InputNum = 0 To Panel2.Controls.Count - 1
                ' For the n-th picture in Panel2, JianKong36 is searched by Enum.Parse for the
                ' member named "输入口" & n+1 & "状态" (child 0 gives 输入口1状态), and its integer value is
                ' passed with 35 to DigitalDisplayN. Enum.Parse throws ArgumentException when no
                ' member has that name, so JianKong36 needs one member per Panel2 child, numbered
                ' from 1.
                DigitalDisplayN(CType(Panel2.Controls(InputNum), PictureBox), 35, CInt([Enum].Parse(GetType(JianKong36), "输入口" & InputNum + 1 & "状态")))
            Next
            ''''''''''''''''''''
            LedDisplayN1(PictureBox14, 37, 6) '闭合      459
            ' The status lamps use first number 37 with bits 6, 7, 2, 3, 4 and 5, and the two
            ' lamps below use bits 0 and 1 of the same group.
            LedDisplayN1(PictureBox15, 37, 7) '跳闸     (跳闸)
            LedDisplayN1(PictureBox16, 37, 2) '报警      457
            LedDisplayN1(PictureBox17, 37, 3) '警告      456
            LedDisplayN1(PictureBox18, 37, 4) '停机      458
            LedDisplayN1(PictureBox19, 37, 5) '记录  
            ''''''''''''''''''''
            LedDisplayN1(PictureBox24, 37, 0) '预升压      454
            LedDisplayN1(PictureBox25, 37, 1) '油泵低压    455
            ''''''''''''''''''' 
            If BitDataN(35, 0) Then '紧急停机  批量：输出口1    1-8:Bit0-bit7 9-16:01-08
                ' BitDataN(35, 0) chooses between the two emergency-stop images; the link-down
                ' branch always shows the 急停_合 image, which is the one used here when the bit is
                ' true.
                PictureBox13.Image = My.Resources.急停_合 '闭合
            Else
                PictureBox13.Image = My.Resources.急停_断 '闭合            
            End If
            '''''''''''''''''''''''''''''''''''''''''''' 
        End If
    End Sub


End Class
